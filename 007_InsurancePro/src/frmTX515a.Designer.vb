<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmTX515a
    Inherits InsurancePro.frmLegacyACORDForm

    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.MdiParent = My.Forms.frmMain
        My.Forms.frmMain.Show()
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
        Me.mnuSaveAs = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblFormNo = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Line1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me._TextBox_0 = New System.Windows.Forms.TextBox()
        Me.Line2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me._TextBox_1 = New System.Windows.Forms.TextBox()
        Me.Line3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me._TextBox_2 = New System.Windows.Forms.TextBox()
        Me.Line4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me._TextBox_3 = New System.Windows.Forms.TextBox()
        Me.Line5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me._TextBox_4 = New System.Windows.Forms.TextBox()
        Me.Line6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me._TextBox_5 = New System.Windows.Forms.TextBox()
        Me.Line7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Line8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me._TextBox_6 = New System.Windows.Forms.TextBox()
        Me.Line9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me._TextBox_7 = New System.Windows.Forms.TextBox()
        Me.Line10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me._TextBox_8 = New System.Windows.Forms.TextBox()
        Me.Line11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me._TextBox_9 = New System.Windows.Forms.TextBox()
        Me.Line12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me._TextBox_10 = New System.Windows.Forms.TextBox()
        Me.Line13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me._TextBox_11 = New System.Windows.Forms.TextBox()
        Me.Line14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me._TextBox_12 = New System.Windows.Forms.TextBox()
        Me.Line15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me._TextBox_13 = New System.Windows.Forms.TextBox()
        Me.Line16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me._TextBox_14 = New System.Windows.Forms.TextBox()
        Me.Line17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Line18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me._TextBox_15 = New System.Windows.Forms.TextBox()
        Me.Line19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me._TextBox_16 = New System.Windows.Forms.TextBox()
        Me.Line20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me._TextBox_17 = New System.Windows.Forms.TextBox()
        Me.Line21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me._TextBox_18 = New System.Windows.Forms.TextBox()
        Me.Line22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me._TextBox_19 = New System.Windows.Forms.TextBox()
        Me.Line23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Line24 = New System.Windows.Forms.Label()
        Me.Line25 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Line26 = New System.Windows.Forms.Label()
        Me.Line27 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.MainMenu1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.TextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSaveAs, Me.mnuPrint, Me.mnuClose})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(800, 24)
        Me.MainMenu1.TabIndex = 0
        '
        'mnuSaveAs
        '
        Me.mnuSaveAs.Name = "mnuSaveAs"
        Me.mnuSaveAs.Text = "Save &As"
        '
        'mnuPrint
        '
        Me.mnuPrint.Name = "mnuPrint"
        Me.mnuPrint.Text = "&Print"
        '
        'mnuClose
        '
        Me.mnuClose.Name = "mnuClose"
        Me.mnuClose.Text = "&Close"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.lblTitle)
        Me.Panel1.Controls.Add(Me.lblFormNo)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Line1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me._TextBox_0)
        Me.Panel1.Controls.Add(Me.Line2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me._TextBox_1)
        Me.Panel1.Controls.Add(Me.Line3)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me._TextBox_2)
        Me.Panel1.Controls.Add(Me.Line4)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me._TextBox_3)
        Me.Panel1.Controls.Add(Me.Line5)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me._TextBox_4)
        Me.Panel1.Controls.Add(Me.Line6)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me._TextBox_5)
        Me.Panel1.Controls.Add(Me.Line7)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Line8)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me._TextBox_6)
        Me.Panel1.Controls.Add(Me.Line9)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me._TextBox_7)
        Me.Panel1.Controls.Add(Me.Line10)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me._TextBox_8)
        Me.Panel1.Controls.Add(Me.Line11)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me._TextBox_9)
        Me.Panel1.Controls.Add(Me.Line12)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me._TextBox_10)
        Me.Panel1.Controls.Add(Me.Line13)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me._TextBox_11)
        Me.Panel1.Controls.Add(Me.Line14)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me._TextBox_12)
        Me.Panel1.Controls.Add(Me.Line15)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me._TextBox_13)
        Me.Panel1.Controls.Add(Me.Line16)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me._TextBox_14)
        Me.Panel1.Controls.Add(Me.Line17)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Line18)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me._TextBox_15)
        Me.Panel1.Controls.Add(Me.Line19)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me._TextBox_16)
        Me.Panel1.Controls.Add(Me.Line20)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me._TextBox_17)
        Me.Panel1.Controls.Add(Me.Line21)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me._TextBox_18)
        Me.Panel1.Controls.Add(Me.Line22)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me._TextBox_19)
        Me.Panel1.Controls.Add(Me.Line23)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Line24)
        Me.Panel1.Controls.Add(Me.Line25)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Line26)
        Me.Panel1.Controls.Add(Me.Line27)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(800, 534)
        Me.Panel1.TabIndex = 1
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(20, 14)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(308, 22)
        Me.lblTitle.Text = "TEXAS NAMED DRIVER EXCLUSION"
        '
        'lblFormNo
        '
        Me.lblFormNo.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormNo.Location = New System.Drawing.Point(630, 20)
        Me.lblFormNo.Name = "lblFormNo"
        Me.lblFormNo.Size = New System.Drawing.Size(150, 12)
        Me.lblFormNo.Text = "Texas Form TX 515A"
        Me.lblFormNo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(760, 15)
        Me.Label1.Text = "Agency"
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.Color.Black
        Me.Line1.Location = New System.Drawing.Point(20, 69)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(760, 1)
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(20, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(370, 12)
        Me.Label2.Text = "Agency"
        '
        '_TextBox_0
        '
        Me._TextBox_0.AcceptsReturn = True
        Me._TextBox_0.BackColor = System.Drawing.Color.White
        Me._TextBox_0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox.SetIndex(Me._TextBox_0, CType(0, Short))
        Me._TextBox_0.Location = New System.Drawing.Point(20, 89)
        Me._TextBox_0.Name = "_TextBox_0"
        Me._TextBox_0.Size = New System.Drawing.Size(370, 15)
        Me._TextBox_0.TabIndex = 2
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.Color.Black
        Me.Line2.Location = New System.Drawing.Point(20, 105)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(370, 1)
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(400, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 12)
        Me.Label3.Text = "Phone"
        '
        '_TextBox_1
        '
        Me._TextBox_1.AcceptsReturn = True
        Me._TextBox_1.BackColor = System.Drawing.Color.White
        Me._TextBox_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox.SetIndex(Me._TextBox_1, CType(1, Short))
        Me._TextBox_1.Location = New System.Drawing.Point(400, 89)
        Me._TextBox_1.Name = "_TextBox_1"
        Me._TextBox_1.Size = New System.Drawing.Size(120, 15)
        Me._TextBox_1.TabIndex = 3
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.Color.Black
        Me.Line3.Location = New System.Drawing.Point(400, 105)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(120, 1)
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(530, 76)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 12)
        Me.Label4.Text = "Fax"
        '
        '_TextBox_2
        '
        Me._TextBox_2.AcceptsReturn = True
        Me._TextBox_2.BackColor = System.Drawing.Color.White
        Me._TextBox_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox.SetIndex(Me._TextBox_2, CType(2, Short))
        Me._TextBox_2.Location = New System.Drawing.Point(530, 89)
        Me._TextBox_2.Name = "_TextBox_2"
        Me._TextBox_2.Size = New System.Drawing.Size(120, 15)
        Me._TextBox_2.TabIndex = 4
        '
        'Line4
        '
        Me.Line4.BackColor = System.Drawing.Color.Black
        Me.Line4.Location = New System.Drawing.Point(530, 105)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(120, 1)
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(660, 76)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 12)
        Me.Label5.Text = "Date"
        '
        '_TextBox_3
        '
        Me._TextBox_3.AcceptsReturn = True
        Me._TextBox_3.BackColor = System.Drawing.Color.White
        Me._TextBox_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox.SetIndex(Me._TextBox_3, CType(3, Short))
        Me._TextBox_3.Location = New System.Drawing.Point(660, 89)
        Me._TextBox_3.Name = "_TextBox_3"
        Me._TextBox_3.Size = New System.Drawing.Size(120, 15)
        Me._TextBox_3.TabIndex = 5
        '
        'Line5
        '
        Me.Line5.BackColor = System.Drawing.Color.Black
        Me.Line5.Location = New System.Drawing.Point(660, 105)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(120, 1)
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(20, 112)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(370, 12)
        Me.Label6.Text = "Address"
        '
        '_TextBox_4
        '
        Me._TextBox_4.AcceptsReturn = True
        Me._TextBox_4.BackColor = System.Drawing.Color.White
        Me._TextBox_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox.SetIndex(Me._TextBox_4, CType(4, Short))
        Me._TextBox_4.Location = New System.Drawing.Point(20, 125)
        Me._TextBox_4.Name = "_TextBox_4"
        Me._TextBox_4.Size = New System.Drawing.Size(370, 15)
        Me._TextBox_4.TabIndex = 6
        '
        'Line6
        '
        Me.Line6.BackColor = System.Drawing.Color.Black
        Me.Line6.Location = New System.Drawing.Point(20, 141)
        Me.Line6.Name = "Line6"
        Me.Line6.Size = New System.Drawing.Size(370, 1)
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(400, 112)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(380, 12)
        Me.Label7.Text = "City, State, Zip"
        '
        '_TextBox_5
        '
        Me._TextBox_5.AcceptsReturn = True
        Me._TextBox_5.BackColor = System.Drawing.Color.White
        Me._TextBox_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox.SetIndex(Me._TextBox_5, CType(5, Short))
        Me._TextBox_5.Location = New System.Drawing.Point(400, 125)
        Me._TextBox_5.Name = "_TextBox_5"
        Me._TextBox_5.Size = New System.Drawing.Size(380, 15)
        Me._TextBox_5.TabIndex = 7
        '
        'Line7
        '
        Me.Line7.BackColor = System.Drawing.Color.Black
        Me.Line7.Location = New System.Drawing.Point(400, 141)
        Me.Line7.Name = "Line7"
        Me.Line7.Size = New System.Drawing.Size(380, 1)
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(20, 148)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(760, 15)
        Me.Label8.Text = "Named Insured / Policy"
        '
        'Line8
        '
        Me.Line8.BackColor = System.Drawing.Color.Black
        Me.Line8.Location = New System.Drawing.Point(20, 165)
        Me.Line8.Name = "Line8"
        Me.Line8.Size = New System.Drawing.Size(760, 1)
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(20, 172)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(370, 12)
        Me.Label9.Text = "Named Insured"
        '
        '_TextBox_6
        '
        Me._TextBox_6.AcceptsReturn = True
        Me._TextBox_6.BackColor = System.Drawing.Color.White
        Me._TextBox_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox.SetIndex(Me._TextBox_6, CType(6, Short))
        Me._TextBox_6.Location = New System.Drawing.Point(20, 185)
        Me._TextBox_6.Name = "_TextBox_6"
        Me._TextBox_6.Size = New System.Drawing.Size(370, 15)
        Me._TextBox_6.TabIndex = 8
        '
        'Line9
        '
        Me.Line9.BackColor = System.Drawing.Color.Black
        Me.Line9.Location = New System.Drawing.Point(20, 201)
        Me.Line9.Name = "Line9"
        Me.Line9.Size = New System.Drawing.Size(370, 1)
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(400, 172)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 12)
        Me.Label10.Text = "Phone"
        '
        '_TextBox_7
        '
        Me._TextBox_7.AcceptsReturn = True
        Me._TextBox_7.BackColor = System.Drawing.Color.White
        Me._TextBox_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox.SetIndex(Me._TextBox_7, CType(7, Short))
        Me._TextBox_7.Location = New System.Drawing.Point(400, 185)
        Me._TextBox_7.Name = "_TextBox_7"
        Me._TextBox_7.Size = New System.Drawing.Size(120, 15)
        Me._TextBox_7.TabIndex = 9
        '
        'Line10
        '
        Me.Line10.BackColor = System.Drawing.Color.Black
        Me.Line10.Location = New System.Drawing.Point(400, 201)
        Me.Line10.Name = "Line10"
        Me.Line10.Size = New System.Drawing.Size(120, 1)
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(530, 172)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(250, 12)
        Me.Label11.Text = "Policy Number"
        '
        '_TextBox_8
        '
        Me._TextBox_8.AcceptsReturn = True
        Me._TextBox_8.BackColor = System.Drawing.Color.White
        Me._TextBox_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox.SetIndex(Me._TextBox_8, CType(8, Short))
        Me._TextBox_8.Location = New System.Drawing.Point(530, 185)
        Me._TextBox_8.Name = "_TextBox_8"
        Me._TextBox_8.Size = New System.Drawing.Size(250, 15)
        Me._TextBox_8.TabIndex = 10
        '
        'Line11
        '
        Me.Line11.BackColor = System.Drawing.Color.Black
        Me.Line11.Location = New System.Drawing.Point(530, 201)
        Me.Line11.Name = "Line11"
        Me.Line11.Size = New System.Drawing.Size(250, 1)
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(20, 208)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(370, 12)
        Me.Label12.Text = "Address"
        '
        '_TextBox_9
        '
        Me._TextBox_9.AcceptsReturn = True
        Me._TextBox_9.BackColor = System.Drawing.Color.White
        Me._TextBox_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox.SetIndex(Me._TextBox_9, CType(9, Short))
        Me._TextBox_9.Location = New System.Drawing.Point(20, 221)
        Me._TextBox_9.Name = "_TextBox_9"
        Me._TextBox_9.Size = New System.Drawing.Size(370, 15)
        Me._TextBox_9.TabIndex = 11
        '
        'Line12
        '
        Me.Line12.BackColor = System.Drawing.Color.Black
        Me.Line12.Location = New System.Drawing.Point(20, 237)
        Me.Line12.Name = "Line12"
        Me.Line12.Size = New System.Drawing.Size(370, 1)
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(400, 208)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(380, 12)
        Me.Label13.Text = "City, State, Zip"
        '
        '_TextBox_10
        '
        Me._TextBox_10.AcceptsReturn = True
        Me._TextBox_10.BackColor = System.Drawing.Color.White
        Me._TextBox_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox.SetIndex(Me._TextBox_10, CType(10, Short))
        Me._TextBox_10.Location = New System.Drawing.Point(400, 221)
        Me._TextBox_10.Name = "_TextBox_10"
        Me._TextBox_10.Size = New System.Drawing.Size(380, 15)
        Me._TextBox_10.TabIndex = 12
        '
        'Line13
        '
        Me.Line13.BackColor = System.Drawing.Color.Black
        Me.Line13.Location = New System.Drawing.Point(400, 237)
        Me.Line13.Name = "Line13"
        Me.Line13.Size = New System.Drawing.Size(380, 1)
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(20, 244)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(370, 12)
        Me.Label14.Text = "Insurance Company"
        '
        '_TextBox_11
        '
        Me._TextBox_11.AcceptsReturn = True
        Me._TextBox_11.BackColor = System.Drawing.Color.White
        Me._TextBox_11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox.SetIndex(Me._TextBox_11, CType(11, Short))
        Me._TextBox_11.Location = New System.Drawing.Point(20, 257)
        Me._TextBox_11.Name = "_TextBox_11"
        Me._TextBox_11.Size = New System.Drawing.Size(370, 15)
        Me._TextBox_11.TabIndex = 13
        '
        'Line14
        '
        Me.Line14.BackColor = System.Drawing.Color.Black
        Me.Line14.Location = New System.Drawing.Point(20, 273)
        Me.Line14.Name = "Line14"
        Me.Line14.Size = New System.Drawing.Size(370, 1)
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(400, 244)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 12)
        Me.Label15.Text = "Policy Effective"
        '
        '_TextBox_12
        '
        Me._TextBox_12.AcceptsReturn = True
        Me._TextBox_12.BackColor = System.Drawing.Color.White
        Me._TextBox_12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox.SetIndex(Me._TextBox_12, CType(12, Short))
        Me._TextBox_12.Location = New System.Drawing.Point(400, 257)
        Me._TextBox_12.Name = "_TextBox_12"
        Me._TextBox_12.Size = New System.Drawing.Size(120, 15)
        Me._TextBox_12.TabIndex = 14
        '
        'Line15
        '
        Me.Line15.BackColor = System.Drawing.Color.Black
        Me.Line15.Location = New System.Drawing.Point(400, 273)
        Me.Line15.Name = "Line15"
        Me.Line15.Size = New System.Drawing.Size(120, 1)
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(530, 244)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(120, 12)
        Me.Label16.Text = "Policy Expiration"
        '
        '_TextBox_13
        '
        Me._TextBox_13.AcceptsReturn = True
        Me._TextBox_13.BackColor = System.Drawing.Color.White
        Me._TextBox_13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox.SetIndex(Me._TextBox_13, CType(13, Short))
        Me._TextBox_13.Location = New System.Drawing.Point(530, 257)
        Me._TextBox_13.Name = "_TextBox_13"
        Me._TextBox_13.Size = New System.Drawing.Size(120, 15)
        Me._TextBox_13.TabIndex = 15
        '
        'Line16
        '
        Me.Line16.BackColor = System.Drawing.Color.Black
        Me.Line16.Location = New System.Drawing.Point(530, 273)
        Me.Line16.Name = "Line16"
        Me.Line16.Size = New System.Drawing.Size(120, 1)
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(660, 244)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(120, 12)
        Me.Label17.Text = "Exclusion Effective"
        '
        '_TextBox_14
        '
        Me._TextBox_14.AcceptsReturn = True
        Me._TextBox_14.BackColor = System.Drawing.Color.White
        Me._TextBox_14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox.SetIndex(Me._TextBox_14, CType(14, Short))
        Me._TextBox_14.Location = New System.Drawing.Point(660, 257)
        Me._TextBox_14.Name = "_TextBox_14"
        Me._TextBox_14.Size = New System.Drawing.Size(120, 15)
        Me._TextBox_14.TabIndex = 16
        '
        'Line17
        '
        Me.Line17.BackColor = System.Drawing.Color.Black
        Me.Line17.Location = New System.Drawing.Point(660, 273)
        Me.Line17.Name = "Line17"
        Me.Line17.Size = New System.Drawing.Size(120, 1)
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(20, 280)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(760, 15)
        Me.Label18.Text = "Excluded Driver"
        '
        'Line18
        '
        Me.Line18.BackColor = System.Drawing.Color.Black
        Me.Line18.Location = New System.Drawing.Point(20, 297)
        Me.Line18.Name = "Line18"
        Me.Line18.Size = New System.Drawing.Size(760, 1)
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(20, 304)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(370, 12)
        Me.Label19.Text = "Excluded Driver Name"
        '
        '_TextBox_15
        '
        Me._TextBox_15.AcceptsReturn = True
        Me._TextBox_15.BackColor = System.Drawing.Color.White
        Me._TextBox_15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox.SetIndex(Me._TextBox_15, CType(15, Short))
        Me._TextBox_15.Location = New System.Drawing.Point(20, 317)
        Me._TextBox_15.Name = "_TextBox_15"
        Me._TextBox_15.Size = New System.Drawing.Size(370, 15)
        Me._TextBox_15.TabIndex = 17
        '
        'Line19
        '
        Me.Line19.BackColor = System.Drawing.Color.Black
        Me.Line19.Location = New System.Drawing.Point(20, 333)
        Me.Line19.Name = "Line19"
        Me.Line19.Size = New System.Drawing.Size(370, 1)
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(400, 304)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(120, 12)
        Me.Label20.Text = "Date of Birth"
        '
        '_TextBox_16
        '
        Me._TextBox_16.AcceptsReturn = True
        Me._TextBox_16.BackColor = System.Drawing.Color.White
        Me._TextBox_16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox.SetIndex(Me._TextBox_16, CType(16, Short))
        Me._TextBox_16.Location = New System.Drawing.Point(400, 317)
        Me._TextBox_16.Name = "_TextBox_16"
        Me._TextBox_16.Size = New System.Drawing.Size(120, 15)
        Me._TextBox_16.TabIndex = 18
        '
        'Line20
        '
        Me.Line20.BackColor = System.Drawing.Color.Black
        Me.Line20.Location = New System.Drawing.Point(400, 333)
        Me.Line20.Name = "Line20"
        Me.Line20.Size = New System.Drawing.Size(120, 1)
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(530, 304)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(250, 12)
        Me.Label21.Text = "Relationship to Insured"
        '
        '_TextBox_17
        '
        Me._TextBox_17.AcceptsReturn = True
        Me._TextBox_17.BackColor = System.Drawing.Color.White
        Me._TextBox_17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox.SetIndex(Me._TextBox_17, CType(17, Short))
        Me._TextBox_17.Location = New System.Drawing.Point(530, 317)
        Me._TextBox_17.Name = "_TextBox_17"
        Me._TextBox_17.Size = New System.Drawing.Size(250, 15)
        Me._TextBox_17.TabIndex = 19
        '
        'Line21
        '
        Me.Line21.BackColor = System.Drawing.Color.Black
        Me.Line21.Location = New System.Drawing.Point(530, 333)
        Me.Line21.Name = "Line21"
        Me.Line21.Size = New System.Drawing.Size(250, 1)
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(20, 340)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(245, 12)
        Me.Label22.Text = "Driver License Number"
        '
        '_TextBox_18
        '
        Me._TextBox_18.AcceptsReturn = True
        Me._TextBox_18.BackColor = System.Drawing.Color.White
        Me._TextBox_18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox.SetIndex(Me._TextBox_18, CType(18, Short))
        Me._TextBox_18.Location = New System.Drawing.Point(20, 353)
        Me._TextBox_18.Name = "_TextBox_18"
        Me._TextBox_18.Size = New System.Drawing.Size(245, 15)
        Me._TextBox_18.TabIndex = 20
        '
        'Line22
        '
        Me.Line22.BackColor = System.Drawing.Color.Black
        Me.Line22.Location = New System.Drawing.Point(20, 369)
        Me.Line22.Name = "Line22"
        Me.Line22.Size = New System.Drawing.Size(245, 1)
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(275, 340)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(120, 12)
        Me.Label23.Text = "License State"
        '
        '_TextBox_19
        '
        Me._TextBox_19.AcceptsReturn = True
        Me._TextBox_19.BackColor = System.Drawing.Color.White
        Me._TextBox_19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox.SetIndex(Me._TextBox_19, CType(19, Short))
        Me._TextBox_19.Location = New System.Drawing.Point(275, 353)
        Me._TextBox_19.Name = "_TextBox_19"
        Me._TextBox_19.Size = New System.Drawing.Size(120, 15)
        Me._TextBox_19.TabIndex = 21
        '
        'Line23
        '
        Me.Line23.BackColor = System.Drawing.Color.Black
        Me.Line23.Location = New System.Drawing.Point(275, 369)
        Me.Line23.Name = "Line23"
        Me.Line23.Size = New System.Drawing.Size(120, 1)
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(20, 382)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(760, 42)
        Me.Label24.Text = "The named insured agrees that the company will not pay for any claim or suit for an accident or loss that occurs while a covered auto or any" & vbCrLf & "other motor vehicle is being operated by the excluded driver named above, and that the coverages of the policy do not apply to that driver." & vbCrLf & "This exclusion stays in force for every renewal of the policy until the named insured asks in writing to remove it."
        '
        'Line24
        '
        Me.Line24.BackColor = System.Drawing.Color.Black
        Me.Line24.Location = New System.Drawing.Point(20, 452)
        Me.Line24.Name = "Line24"
        Me.Line24.Size = New System.Drawing.Size(400, 1)
        '
        'Line25
        '
        Me.Line25.BackColor = System.Drawing.Color.Black
        Me.Line25.Location = New System.Drawing.Point(470, 452)
        Me.Line25.Name = "Line25"
        Me.Line25.Size = New System.Drawing.Size(150, 1)
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(20, 455)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(400, 12)
        Me.Label25.Text = "Signature of Named Insured"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(470, 455)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(150, 12)
        Me.Label26.Text = "Date"
        '
        'Line26
        '
        Me.Line26.BackColor = System.Drawing.Color.Black
        Me.Line26.Location = New System.Drawing.Point(20, 492)
        Me.Line26.Name = "Line26"
        Me.Line26.Size = New System.Drawing.Size(400, 1)
        '
        'Line27
        '
        Me.Line27.BackColor = System.Drawing.Color.Black
        Me.Line27.Location = New System.Drawing.Point(470, 492)
        Me.Line27.Name = "Line27"
        Me.Line27.Size = New System.Drawing.Size(150, 1)
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(20, 495)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(400, 12)
        Me.Label27.Text = "Signature of Excluded Driver"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(470, 495)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(150, 12)
        Me.Label28.Text = "Date"
        '
        'frmTX515a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(800, 558)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MainMenu1)
        Me.MainMenuStrip = Me.MainMenu1
        Me.Name = "frmTX515a"
        Me.Text = "TX 515A"
        CType(Me.TextBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    Public WithEvents mnuSaveAs As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuPrint As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblFormNo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Line1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents _TextBox_0 As System.Windows.Forms.TextBox
    Friend WithEvents Line2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents _TextBox_1 As System.Windows.Forms.TextBox
    Friend WithEvents Line3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents _TextBox_2 As System.Windows.Forms.TextBox
    Friend WithEvents Line4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents _TextBox_3 As System.Windows.Forms.TextBox
    Friend WithEvents Line5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents _TextBox_4 As System.Windows.Forms.TextBox
    Friend WithEvents Line6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents _TextBox_5 As System.Windows.Forms.TextBox
    Friend WithEvents Line7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Line8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents _TextBox_6 As System.Windows.Forms.TextBox
    Friend WithEvents Line9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents _TextBox_7 As System.Windows.Forms.TextBox
    Friend WithEvents Line10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents _TextBox_8 As System.Windows.Forms.TextBox
    Friend WithEvents Line11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents _TextBox_9 As System.Windows.Forms.TextBox
    Friend WithEvents Line12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents _TextBox_10 As System.Windows.Forms.TextBox
    Friend WithEvents Line13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents _TextBox_11 As System.Windows.Forms.TextBox
    Friend WithEvents Line14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents _TextBox_12 As System.Windows.Forms.TextBox
    Friend WithEvents Line15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents _TextBox_13 As System.Windows.Forms.TextBox
    Friend WithEvents Line16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents _TextBox_14 As System.Windows.Forms.TextBox
    Friend WithEvents Line17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Line18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents _TextBox_15 As System.Windows.Forms.TextBox
    Friend WithEvents Line19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents _TextBox_16 As System.Windows.Forms.TextBox
    Friend WithEvents Line20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents _TextBox_17 As System.Windows.Forms.TextBox
    Friend WithEvents Line21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents _TextBox_18 As System.Windows.Forms.TextBox
    Friend WithEvents Line22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents _TextBox_19 As System.Windows.Forms.TextBox
    Friend WithEvents Line23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Line24 As System.Windows.Forms.Label
    Friend WithEvents Line25 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Line26 As System.Windows.Forms.Label
    Friend WithEvents Line27 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents TextBox As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
End Class
