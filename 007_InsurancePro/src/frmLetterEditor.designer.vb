<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLetterEditor
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
        Me.MdiParent = frmMain
	End Sub
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New(ByVal clientID As Integer, ByVal formID As Integer)
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
        Me.MdiParent = frmMain
        Me.ClientID = clientID
        Me.FormID = formID

    End Sub
	'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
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
	Public WithEvents _Check_0 As System.Windows.Forms.CheckBox
	Public WithEvents Check As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents TextBox As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents lblAgency As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLetterEditor))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me._TextBox_1 = New System.Windows.Forms.TextBox
        Me._Check_0 = New System.Windows.Forms.CheckBox
        Me.Check = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.TextBox = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.lblAgency = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.RichTextBoxPrintCtrl1 = New InsurancePro.RichTextBoxPrintCtrl
        Me.chkLogo = New System.Windows.Forms.CheckBox
        Me.lblPrn = New System.Windows.Forms.Label
        Me._lblAgency_1 = New System.Windows.Forms.Label
        Me._lblAgency_0 = New System.Windows.Forms.Label
        Me._lblAgency_2 = New System.Windows.Forms.Label
        Me._lblAgency_3 = New System.Windows.Forms.Label
        Me._lblAgency_4 = New System.Windows.Forms.Label
        Me._lblAgency_5 = New System.Windows.Forms.Label
        Me._lblAgency_6 = New System.Windows.Forms.Label
        Me._lblAgency_7 = New System.Windows.Forms.Label
        Me._lblAgency_8 = New System.Windows.Forms.Label
        Me.label1 = New System.Windows.Forms.Label
        Me._Label2_4 = New System.Windows.Forms.Label
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip
        Me.mnuSaveAs = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.pic = New System.Windows.Forms.PictureBox
        Me.picSig = New System.Windows.Forms.PictureBox
        Me.rtf = New System.Windows.Forms.RichTextBox
        CType(Me.Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAgency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.MainMenu1.SuspendLayout()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSig, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_TextBox_1
        '
        Me._TextBox_1.AcceptsReturn = True
        Me._TextBox_1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me._TextBox_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._TextBox_1.Location = New System.Drawing.Point(612, 279)
        Me._TextBox_1.MaxLength = 0
        Me._TextBox_1.Name = "_TextBox_1"
        Me._TextBox_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_1.Size = New System.Drawing.Size(113, 15)
        Me._TextBox_1.TabIndex = 21
        '
        '_Check_0
        '
        Me._Check_0.BackColor = System.Drawing.SystemColors.Window
        Me._Check_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_0, CType(0, Short))
        Me._Check_0.Location = New System.Drawing.Point(0, 0)
        Me._Check_0.Name = "_Check_0"
        Me._Check_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_0.Size = New System.Drawing.Size(14, 13)
        Me._Check_0.TabIndex = 0
        Me._Check_0.UseVisualStyleBackColor = False
        Me._Check_0.Visible = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'RichTextBoxPrintCtrl1
        '
        Me.RichTextBoxPrintCtrl1.Location = New System.Drawing.Point(64, 578)
        Me.RichTextBoxPrintCtrl1.Name = "RichTextBoxPrintCtrl1"
        Me.RichTextBoxPrintCtrl1.Size = New System.Drawing.Size(100, 96)
        Me.RichTextBoxPrintCtrl1.TabIndex = 39
        Me.RichTextBoxPrintCtrl1.Text = ""
        Me.RichTextBoxPrintCtrl1.Visible = False
        '
        'chkLogo
        '
        Me.chkLogo.BackColor = System.Drawing.Color.White
        Me.chkLogo.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkLogo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLogo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkLogo.Location = New System.Drawing.Point(28, 183)
        Me.chkLogo.Name = "chkLogo"
        Me.chkLogo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkLogo.Size = New System.Drawing.Size(49, 33)
        Me.chkLogo.TabIndex = 22
        Me.chkLogo.Text = "Use Logo"
        Me.chkLogo.UseVisualStyleBackColor = False
        Me.chkLogo.Visible = False
        '
        'lblPrn
        '
        Me.lblPrn.BackColor = System.Drawing.Color.White
        Me.lblPrn.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPrn.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPrn.Location = New System.Drawing.Point(149, 51)
        Me.lblPrn.Name = "lblPrn"
        Me.lblPrn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPrn.Size = New System.Drawing.Size(55, 22)
        Me.lblPrn.TabIndex = 36
        Me.lblPrn.Visible = False
        '
        '_lblAgency_1
        '
        Me._lblAgency_1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me._lblAgency_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblAgency_1.Location = New System.Drawing.Point(92, 151)
        Me._lblAgency_1.Name = "_lblAgency_1"
        Me._lblAgency_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_1.Size = New System.Drawing.Size(321, 17)
        Me._lblAgency_1.TabIndex = 33
        '
        '_lblAgency_0
        '
        Me._lblAgency_0.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me._lblAgency_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_0.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblAgency_0.Location = New System.Drawing.Point(92, 119)
        Me._lblAgency_0.Name = "_lblAgency_0"
        Me._lblAgency_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_0.Size = New System.Drawing.Size(529, 33)
        Me._lblAgency_0.TabIndex = 32
        Me._lblAgency_0.Text = "Insurance Agency"
        '
        '_lblAgency_2
        '
        Me._lblAgency_2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me._lblAgency_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblAgency_2.Location = New System.Drawing.Point(388, 151)
        Me._lblAgency_2.Name = "_lblAgency_2"
        Me._lblAgency_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_2.Size = New System.Drawing.Size(113, 17)
        Me._lblAgency_2.TabIndex = 31
        Me._lblAgency_2.Text = "Line2"
        Me._lblAgency_2.Visible = False
        '
        '_lblAgency_3
        '
        Me._lblAgency_3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me._lblAgency_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblAgency_3.Location = New System.Drawing.Point(92, 167)
        Me._lblAgency_3.Name = "_lblAgency_3"
        Me._lblAgency_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_3.Size = New System.Drawing.Size(73, 17)
        Me._lblAgency_3.TabIndex = 30
        '
        '_lblAgency_4
        '
        Me._lblAgency_4.BackColor = System.Drawing.Color.White
        Me._lblAgency_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblAgency_4.Location = New System.Drawing.Point(559, 94)
        Me._lblAgency_4.Name = "_lblAgency_4"
        Me._lblAgency_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_4.Size = New System.Drawing.Size(33, 17)
        Me._lblAgency_4.TabIndex = 29
        '
        '_lblAgency_5
        '
        Me._lblAgency_5.BackColor = System.Drawing.Color.White
        Me._lblAgency_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblAgency_5.Location = New System.Drawing.Point(599, 94)
        Me._lblAgency_5.Name = "_lblAgency_5"
        Me._lblAgency_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_5.Size = New System.Drawing.Size(81, 17)
        Me._lblAgency_5.TabIndex = 28
        '
        '_lblAgency_6
        '
        Me._lblAgency_6.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me._lblAgency_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblAgency_6.Location = New System.Drawing.Point(148, 191)
        Me._lblAgency_6.Name = "_lblAgency_6"
        Me._lblAgency_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_6.Size = New System.Drawing.Size(113, 17)
        Me._lblAgency_6.TabIndex = 27
        '
        '_lblAgency_7
        '
        Me._lblAgency_7.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me._lblAgency_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblAgency_7.Location = New System.Drawing.Point(524, 191)
        Me._lblAgency_7.Name = "_lblAgency_7"
        Me._lblAgency_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_7.Size = New System.Drawing.Size(113, 17)
        Me._lblAgency_7.TabIndex = 26
        Me._lblAgency_7.Text = "Ph2"
        Me._lblAgency_7.Visible = False
        '
        '_lblAgency_8
        '
        Me._lblAgency_8.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me._lblAgency_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblAgency_8.Location = New System.Drawing.Point(332, 191)
        Me._lblAgency_8.Name = "_lblAgency_8"
        Me._lblAgency_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_8.Size = New System.Drawing.Size(113, 17)
        Me._lblAgency_8.TabIndex = 25
        '
        'label1
        '
        Me.label1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label1.Location = New System.Drawing.Point(92, 191)
        Me.label1.Name = "label1"
        Me.label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.label1.Size = New System.Drawing.Size(49, 17)
        Me.label1.TabIndex = 24
        Me.label1.Text = "Phone:"
        '
        '_Label2_4
        '
        Me._Label2_4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_4.Location = New System.Drawing.Point(276, 191)
        Me._Label2_4.Name = "_Label2_4"
        Me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_4.Size = New System.Drawing.Size(41, 17)
        Me._Label2_4.TabIndex = 23
        Me._Label2_4.Text = "Fax:"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.MainMenu1)
        Me.SplitContainer1.Panel1MinSize = 5
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.Controls.Add(Me.pic)
        Me.SplitContainer1.Panel2.Controls.Add(Me.picSig)
        Me.SplitContainer1.Panel2.Controls.Add(Me.rtf)
        Me.SplitContainer1.Size = New System.Drawing.Size(785, 812)
        Me.SplitContainer1.SplitterDistance = 25
        Me.SplitContainer1.TabIndex = 40
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSaveAs, Me.mnuPrint, Me.mnuExit})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(785, 24)
        Me.MainMenu1.TabIndex = 4
        '
        'mnuSaveAs
        '
        Me.mnuSaveAs.Name = "mnuSaveAs"
        Me.mnuSaveAs.Size = New System.Drawing.Size(59, 20)
        Me.mnuSaveAs.Text = "Save &As"
        '
        'mnuPrint
        '
        Me.mnuPrint.Name = "mnuPrint"
        Me.mnuPrint.Size = New System.Drawing.Size(44, 20)
        Me.mnuPrint.Text = "&Print"
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Size = New System.Drawing.Size(48, 20)
        Me.mnuExit.Text = "&Close"
        '
        'pic
        '
        Me.pic.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.pic.Cursor = System.Windows.Forms.Cursors.Default
        Me.pic.Location = New System.Drawing.Point(293, 3)
        Me.pic.Name = "pic"
        Me.pic.Size = New System.Drawing.Size(236, 102)
        Me.pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic.TabIndex = 40
        Me.pic.TabStop = False
        Me.pic.Visible = False
        '
        'picSig
        '
        Me.picSig.Cursor = System.Windows.Forms.Cursors.Default
        Me.picSig.Location = New System.Drawing.Point(12, 148)
        Me.picSig.Name = "picSig"
        Me.picSig.Size = New System.Drawing.Size(65, 49)
        Me.picSig.TabIndex = 39
        Me.picSig.TabStop = False
        Me.picSig.Visible = False
        '
        'rtf
        '
        Me.rtf.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtf.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtf.Location = New System.Drawing.Point(8, 111)
        Me.rtf.Name = "rtf"
        Me.rtf.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedBoth
        Me.rtf.Size = New System.Drawing.Size(765, 651)
        Me.rtf.TabIndex = 35
        Me.rtf.Text = ""
        '
        'frmLetterEditor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(785, 812)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.RichTextBoxPrintCtrl1)
        Me.Controls.Add(Me._TextBox_1)
        Me.Controls.Add(Me.chkLogo)
        Me.Controls.Add(Me.lblPrn)
        Me.Controls.Add(Me._lblAgency_1)
        Me.Controls.Add(Me._lblAgency_0)
        Me.Controls.Add(Me._lblAgency_2)
        Me.Controls.Add(Me._lblAgency_3)
        Me.Controls.Add(Me._lblAgency_4)
        Me.Controls.Add(Me._lblAgency_5)
        Me.Controls.Add(Me._lblAgency_6)
        Me.Controls.Add(Me._lblAgency_7)
        Me.Controls.Add(Me._lblAgency_8)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me._Label2_4)
        Me.Controls.Add(Me._Check_0)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(10, 29)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLetterEditor"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Letter Editor"
        CType(Me.Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAgency, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSig, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents RichTextBoxPrintCtrl1 As InsurancePro.RichTextBoxPrintCtrl
    Public WithEvents _TextBox_1 As System.Windows.Forms.TextBox
    Public WithEvents chkLogo As System.Windows.Forms.CheckBox
    Public WithEvents lblPrn As System.Windows.Forms.Label
    Public WithEvents _lblAgency_1 As System.Windows.Forms.Label
    Public WithEvents _lblAgency_0 As System.Windows.Forms.Label
    Public WithEvents _lblAgency_2 As System.Windows.Forms.Label
    Public WithEvents _lblAgency_3 As System.Windows.Forms.Label
    Public WithEvents _lblAgency_4 As System.Windows.Forms.Label
    Public WithEvents _lblAgency_5 As System.Windows.Forms.Label
    Public WithEvents _lblAgency_6 As System.Windows.Forms.Label
    Public WithEvents _lblAgency_7 As System.Windows.Forms.Label
    Public WithEvents _lblAgency_8 As System.Windows.Forms.Label
    Public WithEvents label1 As System.Windows.Forms.Label
    Public WithEvents _Label2_4 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    Public WithEvents mnuSaveAs As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuPrint As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents rtf As System.Windows.Forms.RichTextBox
    Public WithEvents pic As System.Windows.Forms.PictureBox
    Public WithEvents picSig As System.Windows.Forms.PictureBox
#End Region
End Class
