<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMailLog
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		Me.MdiParent = frmMain
		frmMain.Show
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
	Public WithEvents cmdSelClient As System.Windows.Forms.Button
	Public WithEvents cboLocTo As System.Windows.Forms.ComboBox
	Public WithEvents txtCo As System.Windows.Forms.TextBox
	Public WithEvents txtPol As System.Windows.Forms.TextBox
	Public WithEvents txtCheck As System.Windows.Forms.TextBox
	Public WithEvents txtAmount As System.Windows.Forms.TextBox
	Public WithEvents txtMemo As System.Windows.Forms.TextBox
	Public WithEvents cboAgent As System.Windows.Forms.ComboBox
	Public WithEvents cboLoc As System.Windows.Forms.ComboBox
	Public WithEvents cboType As System.Windows.Forms.ComboBox
	Public WithEvents lblDtRec As System.Windows.Forms.Label
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents Label16 As System.Windows.Forms.Label
	Public WithEvents Label14 As System.Windows.Forms.Label
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents fraEnable As System.Windows.Forms.Panel
	Public WithEvents cmdEdit As System.Windows.Forms.Button
	Public WithEvents lblHead As System.Windows.Forms.Label
	Public WithEvents lblDel As System.Windows.Forms.Label
	Public WithEvents lblCancel As System.Windows.Forms.Label
	Public WithEvents lblRec As System.Windows.Forms.Label
	Public WithEvents fraMail As System.Windows.Forms.GroupBox
	Public WithEvents cmdDel As System.Windows.Forms.Button
	Public WithEvents txtFName As System.Windows.Forms.TextBox
	Public WithEvents txtPolicy As System.Windows.Forms.TextBox
	Public WithEvents chkDates As System.Windows.Forms.CheckBox
	Public WithEvents cmdNew As System.Windows.Forms.Button
	Public WithEvents cmdRec As System.Windows.Forms.Button
	Public WithEvents _lvChecks_ColumnHeader_1 As System.Windows.Forms.ColumnHeader
	Public WithEvents _lvChecks_ColumnHeader_2 As System.Windows.Forms.ColumnHeader
	Public WithEvents _lvChecks_ColumnHeader_3 As System.Windows.Forms.ColumnHeader
	Public WithEvents _lvChecks_ColumnHeader_4 As System.Windows.Forms.ColumnHeader
	Public WithEvents _lvChecks_ColumnHeader_5 As System.Windows.Forms.ColumnHeader
	Public WithEvents lvChecks As System.Windows.Forms.ListView
	Public WithEvents lblMain As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Line3 As System.Windows.Forms.Label
	Public WithEvents lblSearch As System.Windows.Forms.Label
	Public WithEvents Line1 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents lblSelect As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents lblMsg As System.Windows.Forms.Label
	Public WithEvents Line5 As System.Windows.Forms.Label
	Public WithEvents Line6 As System.Windows.Forms.Label
	Public WithEvents Line4 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Frame As System.Windows.Forms.Panel
	Public WithEvents txtMem As System.Windows.Forms.TextBox
	Public WithEvents Label30 As System.Windows.Forms.Label
	Public WithEvents Label31 As System.Windows.Forms.Label
	Public WithEvents Label32 As System.Windows.Forms.Label
	Public WithEvents fraMemo As System.Windows.Forms.GroupBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMailLog))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdSelClient = New System.Windows.Forms.Button()
        Me.cboLocTo = New System.Windows.Forms.ComboBox()
        Me.cboLoc = New System.Windows.Forms.ComboBox()
        Me.txtFName = New System.Windows.Forms.TextBox()
        Me.txtPolicy = New System.Windows.Forms.TextBox()
        Me.Frame = New System.Windows.Forms.Panel()
        Me.fraMail = New System.Windows.Forms.GroupBox()
        Me.txtMemo = New System.Windows.Forms.TextBox()
        Me.fraEnable = New System.Windows.Forms.Panel()
        Me.cboClientG = New System.Windows.Forms.TextBox()
        Me.dtSent = New System.Windows.Forms.DateTimePicker()
        Me.dtRec = New System.Windows.Forms.DateTimePicker()
        Me.txtCo = New System.Windows.Forms.TextBox()
        Me.txtPol = New System.Windows.Forms.TextBox()
        Me.txtCheck = New System.Windows.Forms.TextBox()
        Me.txtAmount = New System.Windows.Forms.TextBox()
        Me.cboAgent = New System.Windows.Forms.ComboBox()
        Me.cboType = New System.Windows.Forms.ComboBox()
        Me.lblDtRec = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdEdit = New System.Windows.Forms.Button()
        Me.lblHead = New System.Windows.Forms.Label()
        Me.lblDel = New System.Windows.Forms.Label()
        Me.lblCancel = New System.Windows.Forms.Label()
        Me.lblRec = New System.Windows.Forms.Label()
        Me.txtStartDate = New System.Windows.Forms.DateTimePicker()
        Me.txtEndDate = New System.Windows.Forms.DateTimePicker()
        Me.cmdDel = New System.Windows.Forms.Button()
        Me.chkDates = New System.Windows.Forms.CheckBox()
        Me.cmdNew = New System.Windows.Forms.Button()
        Me.cmdRec = New System.Windows.Forms.Button()
        Me.lvChecks = New System.Windows.Forms.ListView()
        Me._lvChecks_ColumnHeader_1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me._lvChecks_ColumnHeader_2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me._lvChecks_ColumnHeader_3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me._lvChecks_ColumnHeader_4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me._lvChecks_ColumnHeader_5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lblMain = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Line3 = New System.Windows.Forms.Label()
        Me.lblSearch = New System.Windows.Forms.Label()
        Me.Line1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblSelect = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblMsg = New System.Windows.Forms.Label()
        Me.Line5 = New System.Windows.Forms.Label()
        Me.Line6 = New System.Windows.Forms.Label()
        Me.Line4 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.fraMemo = New System.Windows.Forms.GroupBox()
        Me.txtMem = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Frame.SuspendLayout()
        Me.fraMail.SuspendLayout()
        Me.fraEnable.SuspendLayout()
        Me.fraMemo.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdSelClient
        '
        Me.cmdSelClient.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSelClient.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSelClient.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSelClient.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSelClient.Location = New System.Drawing.Point(358, 146)
        Me.cmdSelClient.Name = "cmdSelClient"
        Me.cmdSelClient.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSelClient.Size = New System.Drawing.Size(17, 16)
        Me.cmdSelClient.TabIndex = 13
        Me.cmdSelClient.Text = "..."
        Me.ToolTip1.SetToolTip(Me.cmdSelClient, "Select a client")
        Me.cmdSelClient.UseVisualStyleBackColor = False
        '
        'cboLocTo
        '
        Me.cboLocTo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cboLocTo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboLocTo.BackColor = System.Drawing.SystemColors.Window
        Me.cboLocTo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboLocTo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLocTo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboLocTo.Location = New System.Drawing.Point(88, 96)
        Me.cboLocTo.Name = "cboLocTo"
        Me.cboLocTo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboLocTo.Size = New System.Drawing.Size(273, 22)
        Me.cboLocTo.Sorted = True
        Me.cboLocTo.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.cboLocTo, "Mail being Sent To")
        '
        'cboLoc
        '
        Me.cboLoc.BackColor = System.Drawing.SystemColors.Window
        Me.cboLoc.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboLoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLoc.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLoc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboLoc.Location = New System.Drawing.Point(88, 73)
        Me.cboLoc.Name = "cboLoc"
        Me.cboLoc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboLoc.Size = New System.Drawing.Size(273, 22)
        Me.cboLoc.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.cboLoc, "Mail Sent From")
        '
        'txtFName
        '
        Me.txtFName.AcceptsReturn = True
        Me.txtFName.BackColor = System.Drawing.Color.White
        Me.txtFName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFName.Location = New System.Drawing.Point(147, 338)
        Me.txtFName.MaxLength = 0
        Me.txtFName.Name = "txtFName"
        Me.txtFName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFName.Size = New System.Drawing.Size(169, 20)
        Me.txtFName.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.txtFName, "Enter ANY part of the policy holder's name to search")
        '
        'txtPolicy
        '
        Me.txtPolicy.AcceptsReturn = True
        Me.txtPolicy.BackColor = System.Drawing.Color.White
        Me.txtPolicy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPolicy.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPolicy.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPolicy.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPolicy.Location = New System.Drawing.Point(147, 362)
        Me.txtPolicy.MaxLength = 0
        Me.txtPolicy.Name = "txtPolicy"
        Me.txtPolicy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPolicy.Size = New System.Drawing.Size(169, 20)
        Me.txtPolicy.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.txtPolicy, "Enter ANY part of memo to search")
        '
        'Frame
        '
        Me.Frame.BackColor = System.Drawing.Color.White
        Me.Frame.Controls.Add(Me.fraMail)
        Me.Frame.Controls.Add(Me.txtStartDate)
        Me.Frame.Controls.Add(Me.txtEndDate)
        Me.Frame.Controls.Add(Me.cmdDel)
        Me.Frame.Controls.Add(Me.txtFName)
        Me.Frame.Controls.Add(Me.txtPolicy)
        Me.Frame.Controls.Add(Me.chkDates)
        Me.Frame.Controls.Add(Me.cmdNew)
        Me.Frame.Controls.Add(Me.cmdRec)
        Me.Frame.Controls.Add(Me.lvChecks)
        Me.Frame.Controls.Add(Me.lblMain)
        Me.Frame.Controls.Add(Me.Label2)
        Me.Frame.Controls.Add(Me.Line3)
        Me.Frame.Controls.Add(Me.lblSearch)
        Me.Frame.Controls.Add(Me.Line1)
        Me.Frame.Controls.Add(Me.Label4)
        Me.Frame.Controls.Add(Me.lblSelect)
        Me.Frame.Controls.Add(Me.Label5)
        Me.Frame.Controls.Add(Me.Label6)
        Me.Frame.Controls.Add(Me.lblMsg)
        Me.Frame.Controls.Add(Me.Line5)
        Me.Frame.Controls.Add(Me.Line6)
        Me.Frame.Controls.Add(Me.Line4)
        Me.Frame.Controls.Add(Me.Label11)
        Me.Frame.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame.Location = New System.Drawing.Point(0, 27)
        Me.Frame.Name = "Frame"
        Me.Frame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame.Size = New System.Drawing.Size(693, 482)
        Me.Frame.TabIndex = 19
        '
        'fraMail
        '
        Me.fraMail.BackColor = System.Drawing.SystemColors.Window
        Me.fraMail.Controls.Add(Me.txtMemo)
        Me.fraMail.Controls.Add(Me.cmdSelClient)
        Me.fraMail.Controls.Add(Me.fraEnable)
        Me.fraMail.Controls.Add(Me.cmdEdit)
        Me.fraMail.Controls.Add(Me.lblHead)
        Me.fraMail.Controls.Add(Me.lblDel)
        Me.fraMail.Controls.Add(Me.lblCancel)
        Me.fraMail.Controls.Add(Me.lblRec)
        Me.fraMail.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMail.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fraMail.Location = New System.Drawing.Point(147, 64)
        Me.fraMail.Name = "fraMail"
        Me.fraMail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMail.Size = New System.Drawing.Size(401, 329)
        Me.fraMail.TabIndex = 20
        Me.fraMail.TabStop = False
        '
        'txtMemo
        '
        Me.txtMemo.AcceptsReturn = True
        Me.txtMemo.BackColor = System.Drawing.SystemColors.Window
        Me.txtMemo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMemo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMemo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMemo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMemo.Location = New System.Drawing.Point(104, 218)
        Me.txtMemo.MaxLength = 0
        Me.txtMemo.Multiline = True
        Me.txtMemo.Name = "txtMemo"
        Me.txtMemo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMemo.Size = New System.Drawing.Size(273, 41)
        Me.txtMemo.TabIndex = 16
        '
        'fraEnable
        '
        Me.fraEnable.BackColor = System.Drawing.SystemColors.Window
        Me.fraEnable.Controls.Add(Me.cboClientG)
        Me.fraEnable.Controls.Add(Me.dtSent)
        Me.fraEnable.Controls.Add(Me.dtRec)
        Me.fraEnable.Controls.Add(Me.cboLocTo)
        Me.fraEnable.Controls.Add(Me.txtCo)
        Me.fraEnable.Controls.Add(Me.txtPol)
        Me.fraEnable.Controls.Add(Me.txtCheck)
        Me.fraEnable.Controls.Add(Me.txtAmount)
        Me.fraEnable.Controls.Add(Me.cboAgent)
        Me.fraEnable.Controls.Add(Me.cboLoc)
        Me.fraEnable.Controls.Add(Me.cboType)
        Me.fraEnable.Controls.Add(Me.lblDtRec)
        Me.fraEnable.Controls.Add(Me.Label17)
        Me.fraEnable.Controls.Add(Me.Label16)
        Me.fraEnable.Controls.Add(Me.Label14)
        Me.fraEnable.Controls.Add(Me.Label13)
        Me.fraEnable.Controls.Add(Me.Label12)
        Me.fraEnable.Controls.Add(Me.Label10)
        Me.fraEnable.Controls.Add(Me.Label9)
        Me.fraEnable.Controls.Add(Me.Label8)
        Me.fraEnable.Controls.Add(Me.Label7)
        Me.fraEnable.Controls.Add(Me.Label3)
        Me.fraEnable.Controls.Add(Me.Label1)
        Me.fraEnable.Cursor = System.Windows.Forms.Cursors.Default
        Me.fraEnable.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraEnable.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fraEnable.Location = New System.Drawing.Point(16, 24)
        Me.fraEnable.Name = "fraEnable"
        Me.fraEnable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraEnable.Size = New System.Drawing.Size(369, 273)
        Me.fraEnable.TabIndex = 21
        '
        'cboClientG
        '
        Me.cboClientG.Location = New System.Drawing.Point(88, 120)
        Me.cboClientG.Name = "cboClientG"
        Me.cboClientG.Size = New System.Drawing.Size(273, 20)
        Me.cboClientG.TabIndex = 12
        '
        'dtSent
        '
        Me.dtSent.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtSent.Location = New System.Drawing.Point(88, 3)
        Me.dtSent.Name = "dtSent"
        Me.dtSent.Size = New System.Drawing.Size(88, 20)
        Me.dtSent.TabIndex = 81
        '
        'dtRec
        '
        Me.dtRec.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtRec.Location = New System.Drawing.Point(271, 3)
        Me.dtRec.Name = "dtRec"
        Me.dtRec.Size = New System.Drawing.Size(88, 20)
        Me.dtRec.TabIndex = 82
        '
        'txtCo
        '
        Me.txtCo.AcceptsReturn = True
        Me.txtCo.BackColor = System.Drawing.SystemColors.Window
        Me.txtCo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCo.Location = New System.Drawing.Point(152, 168)
        Me.txtCo.MaxLength = 0
        Me.txtCo.Name = "txtCo"
        Me.txtCo.ReadOnly = True
        Me.txtCo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCo.Size = New System.Drawing.Size(209, 20)
        Me.txtCo.TabIndex = 15
        '
        'txtPol
        '
        Me.txtPol.AcceptsReturn = True
        Me.txtPol.BackColor = System.Drawing.SystemColors.Window
        Me.txtPol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPol.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPol.Location = New System.Drawing.Point(152, 144)
        Me.txtPol.MaxLength = 0
        Me.txtPol.Name = "txtPol"
        Me.txtPol.ReadOnly = True
        Me.txtPol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPol.Size = New System.Drawing.Size(209, 20)
        Me.txtPol.TabIndex = 14
        '
        'txtCheck
        '
        Me.txtCheck.AcceptsReturn = True
        Me.txtCheck.BackColor = System.Drawing.SystemColors.Window
        Me.txtCheck.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCheck.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCheck.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCheck.Location = New System.Drawing.Point(256, 240)
        Me.txtCheck.MaxLength = 0
        Me.txtCheck.Name = "txtCheck"
        Me.txtCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCheck.Size = New System.Drawing.Size(105, 20)
        Me.txtCheck.TabIndex = 18
        '
        'txtAmount
        '
        Me.txtAmount.AcceptsReturn = True
        Me.txtAmount.BackColor = System.Drawing.SystemColors.Window
        Me.txtAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmount.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmount.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmount.Location = New System.Drawing.Point(88, 240)
        Me.txtAmount.MaxLength = 0
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmount.Size = New System.Drawing.Size(105, 20)
        Me.txtAmount.TabIndex = 17
        Me.txtAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboAgent
        '
        Me.cboAgent.BackColor = System.Drawing.SystemColors.Window
        Me.cboAgent.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboAgent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAgent.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAgent.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboAgent.Location = New System.Drawing.Point(88, 48)
        Me.cboAgent.Name = "cboAgent"
        Me.cboAgent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboAgent.Size = New System.Drawing.Size(273, 22)
        Me.cboAgent.TabIndex = 9
        '
        'cboType
        '
        Me.cboType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cboType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboType.BackColor = System.Drawing.SystemColors.Window
        Me.cboType.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboType.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboType.Items.AddRange(New Object() {"Agency Check", "Client Payment", "Company Check", "Company Memo", "Photographs", "Policy Documents", "Signed Documents"})
        Me.cboType.Location = New System.Drawing.Point(88, 24)
        Me.cboType.Name = "cboType"
        Me.cboType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboType.Size = New System.Drawing.Size(273, 22)
        Me.cboType.Sorted = True
        Me.cboType.TabIndex = 8
        '
        'lblDtRec
        '
        Me.lblDtRec.BackColor = System.Drawing.Color.White
        Me.lblDtRec.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDtRec.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDtRec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDtRec.Location = New System.Drawing.Point(182, 4)
        Me.lblDtRec.Name = "lblDtRec"
        Me.lblDtRec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDtRec.Size = New System.Drawing.Size(97, 17)
        Me.lblDtRec.TabIndex = 33
        Me.lblDtRec.Text = "Postmark Date"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(88, 168)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(65, 17)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "Ins. Co."
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(88, 144)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(65, 17)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "Policy #"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(0, 240)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(65, 17)
        Me.Label14.TabIndex = 30
        Me.Label14.Text = "Amount"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(208, 240)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(49, 17)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "Check#"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(-1, 192)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(97, 17)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "Memo"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(0, 120)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(97, 17)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "For Customer"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(0, 96)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(81, 17)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "Sent To"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(0, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(97, 17)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "Sent from"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(0, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(97, 17)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "Agent"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(0, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(97, 17)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Date Sent"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(0, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(97, 17)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Mail Type"
        '
        'cmdEdit
        '
        Me.cmdEdit.BackColor = System.Drawing.SystemColors.Control
        Me.cmdEdit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEdit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEdit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEdit.Location = New System.Drawing.Point(16, 232)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEdit.Size = New System.Drawing.Size(79, 17)
        Me.cmdEdit.TabIndex = 50
        Me.cmdEdit.Text = "Edit Memo"
        Me.cmdEdit.UseVisualStyleBackColor = False
        '
        'lblHead
        '
        Me.lblHead.BackColor = System.Drawing.SystemColors.ControlText
        Me.lblHead.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHead.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead.ForeColor = System.Drawing.Color.White
        Me.lblHead.Location = New System.Drawing.Point(0, 0)
        Me.lblHead.Name = "lblHead"
        Me.lblHead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHead.Size = New System.Drawing.Size(577, 17)
        Me.lblHead.TabIndex = 35
        Me.lblHead.Text = " New Mail Entry"
        '
        'lblDel
        '
        Me.lblDel.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblDel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDel.ForeColor = System.Drawing.SystemColors.Window
        Me.lblDel.Location = New System.Drawing.Point(235, 304)
        Me.lblDel.Name = "lblDel"
        Me.lblDel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDel.Size = New System.Drawing.Size(73, 17)
        Me.lblDel.TabIndex = 37
        Me.lblDel.Text = "Save"
        Me.lblDel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblCancel
        '
        Me.lblCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCancel.ForeColor = System.Drawing.SystemColors.Window
        Me.lblCancel.Location = New System.Drawing.Point(314, 304)
        Me.lblCancel.Name = "lblCancel"
        Me.lblCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCancel.Size = New System.Drawing.Size(73, 17)
        Me.lblCancel.TabIndex = 36
        Me.lblCancel.Text = "Cancel"
        Me.lblCancel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblRec
        '
        Me.lblRec.AutoSize = True
        Me.lblRec.BackColor = System.Drawing.Color.White
        Me.lblRec.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRec.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRec.Location = New System.Drawing.Point(16, 304)
        Me.lblRec.Name = "lblRec"
        Me.lblRec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRec.Size = New System.Drawing.Size(86, 13)
        Me.lblRec.TabIndex = 34
        Me.lblRec.Text = "Received by"
        Me.lblRec.Visible = False
        '
        'txtStartDate
        '
        Me.txtStartDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtStartDate.Location = New System.Drawing.Point(332, 354)
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.Size = New System.Drawing.Size(88, 20)
        Me.txtStartDate.TabIndex = 80
        '
        'txtEndDate
        '
        Me.txtEndDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtEndDate.Location = New System.Drawing.Point(469, 353)
        Me.txtEndDate.Name = "txtEndDate"
        Me.txtEndDate.Size = New System.Drawing.Size(88, 20)
        Me.txtEndDate.TabIndex = 81
        '
        'cmdDel
        '
        Me.cmdDel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDel.Location = New System.Drawing.Point(481, 298)
        Me.cmdDel.Name = "cmdDel"
        Me.cmdDel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDel.Size = New System.Drawing.Size(153, 25)
        Me.cmdDel.TabIndex = 3
        Me.cmdDel.Text = "Delete Entry"
        Me.cmdDel.UseVisualStyleBackColor = False
        '
        'chkDates
        '
        Me.chkDates.BackColor = System.Drawing.Color.White
        Me.chkDates.Checked = True
        Me.chkDates.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDates.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDates.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDates.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDates.Location = New System.Drawing.Point(332, 337)
        Me.chkDates.Name = "chkDates"
        Me.chkDates.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDates.Size = New System.Drawing.Size(17, 16)
        Me.chkDates.TabIndex = 38
        Me.chkDates.UseVisualStyleBackColor = False
        Me.chkDates.Visible = False
        '
        'cmdNew
        '
        Me.cmdNew.BackColor = System.Drawing.SystemColors.Control
        Me.cmdNew.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdNew.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNew.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdNew.Location = New System.Drawing.Point(48, 298)
        Me.cmdNew.Name = "cmdNew"
        Me.cmdNew.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdNew.Size = New System.Drawing.Size(153, 25)
        Me.cmdNew.TabIndex = 1
        Me.cmdNew.Text = "Make a new Entry"
        Me.cmdNew.UseVisualStyleBackColor = False
        '
        'cmdRec
        '
        Me.cmdRec.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRec.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRec.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRec.Location = New System.Drawing.Point(209, 298)
        Me.cmdRec.Name = "cmdRec"
        Me.cmdRec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRec.Size = New System.Drawing.Size(153, 25)
        Me.cmdRec.TabIndex = 2
        Me.cmdRec.Text = "Postmark"
        Me.cmdRec.UseVisualStyleBackColor = False
        '
        'lvChecks
        '
        Me.lvChecks.BackColor = System.Drawing.SystemColors.Window
        Me.lvChecks.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvChecks.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me._lvChecks_ColumnHeader_1, Me._lvChecks_ColumnHeader_2, Me._lvChecks_ColumnHeader_3, Me._lvChecks_ColumnHeader_4, Me._lvChecks_ColumnHeader_5})
        Me.lvChecks.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvChecks.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lvChecks.FullRowSelect = True
        Me.lvChecks.GridLines = True
        Me.lvChecks.HideSelection = False
        Me.lvChecks.Location = New System.Drawing.Point(42, 64)
        Me.lvChecks.Name = "lvChecks"
        Me.lvChecks.Size = New System.Drawing.Size(592, 229)
        Me.lvChecks.TabIndex = 0
        Me.lvChecks.UseCompatibleStateImageBehavior = False
        Me.lvChecks.View = System.Windows.Forms.View.Details
        '
        '_lvChecks_ColumnHeader_1
        '
        Me._lvChecks_ColumnHeader_1.Text = "Date Sent"
        Me._lvChecks_ColumnHeader_1.Width = 80
        '
        '_lvChecks_ColumnHeader_2
        '
        Me._lvChecks_ColumnHeader_2.Text = "Mail Type"
        Me._lvChecks_ColumnHeader_2.Width = 140
        '
        '_lvChecks_ColumnHeader_3
        '
        Me._lvChecks_ColumnHeader_3.Text = "Agent"
        Me._lvChecks_ColumnHeader_3.Width = 110
        '
        '_lvChecks_ColumnHeader_4
        '
        Me._lvChecks_ColumnHeader_4.Text = "For Customer"
        Me._lvChecks_ColumnHeader_4.Width = 120
        '
        '_lvChecks_ColumnHeader_5
        '
        Me._lvChecks_ColumnHeader_5.Text = "Postmarked By"
        Me._lvChecks_ColumnHeader_5.Width = 110
        '
        'lblMain
        '
        Me.lblMain.BackColor = System.Drawing.SystemColors.ControlText
        Me.lblMain.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMain.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMain.ForeColor = System.Drawing.Color.White
        Me.lblMain.Location = New System.Drawing.Point(49, 26)
        Me.lblMain.Name = "lblMain"
        Me.lblMain.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMain.Size = New System.Drawing.Size(577, 17)
        Me.lblMain.TabIndex = 49
        Me.lblMain.Text = " Mail Log"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(51, 338)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(97, 17)
        Me.Label2.TabIndex = 48
        Me.Label2.Text = "Customer"
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line3.Location = New System.Drawing.Point(49, 386)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(576, 1)
        Me.Line3.TabIndex = 50
        '
        'lblSearch
        '
        Me.lblSearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblSearch.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSearch.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSearch.ForeColor = System.Drawing.SystemColors.Window
        Me.lblSearch.Location = New System.Drawing.Point(568, 337)
        Me.lblSearch.Name = "lblSearch"
        Me.lblSearch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSearch.Size = New System.Drawing.Size(58, 17)
        Me.lblSearch.TabIndex = 47
        Me.lblSearch.Text = "Find "
        Me.lblSearch.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Line1.Location = New System.Drawing.Point(49, 42)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(576, 1)
        Me.Line1.TabIndex = 51
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(51, 362)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(97, 17)
        Me.Label4.TabIndex = 46
        Me.Label4.Text = "Memo"
        '
        'lblSelect
        '
        Me.lblSelect.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblSelect.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSelect.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelect.ForeColor = System.Drawing.SystemColors.Window
        Me.lblSelect.Location = New System.Drawing.Point(552, 394)
        Me.lblSelect.Name = "lblSelect"
        Me.lblSelect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSelect.Size = New System.Drawing.Size(73, 17)
        Me.lblSelect.TabIndex = 45
        Me.lblSelect.Text = "Done"
        Me.lblSelect.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(336, 336)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(201, 17)
        Me.Label5.TabIndex = 44
        Me.Label5.Text = "All Entries between dates:"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(435, 355)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(25, 17)
        Me.Label6.TabIndex = 43
        Me.Label6.Text = "and"
        '
        'lblMsg
        '
        Me.lblMsg.BackColor = System.Drawing.Color.White
        Me.lblMsg.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMsg.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMsg.Location = New System.Drawing.Point(54, 394)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMsg.Size = New System.Drawing.Size(326, 17)
        Me.lblMsg.TabIndex = 42
        Me.lblMsg.Text = "Message"
        '
        'Line5
        '
        Me.Line5.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Line5.Location = New System.Drawing.Point(553, 410)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(72, 1)
        Me.Line5.TabIndex = 52
        '
        'Line6
        '
        Me.Line6.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Line6.Location = New System.Drawing.Point(625, 394)
        Me.Line6.Name = "Line6"
        Me.Line6.Size = New System.Drawing.Size(1, 16)
        Me.Line6.TabIndex = 53
        '
        'Line4
        '
        Me.Line4.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line4.Location = New System.Drawing.Point(49, 330)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(576, 1)
        Me.Line4.TabIndex = 54
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(41, 50)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(326, 17)
        Me.Label11.TabIndex = 41
        Me.Label11.Text = "Double click on an Entry to view details"
        '
        'fraMemo
        '
        Me.fraMemo.BackColor = System.Drawing.SystemColors.Window
        Me.fraMemo.Controls.Add(Me.txtMem)
        Me.fraMemo.Controls.Add(Me.Label30)
        Me.fraMemo.Controls.Add(Me.Label31)
        Me.fraMemo.Controls.Add(Me.Label32)
        Me.fraMemo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMemo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fraMemo.Location = New System.Drawing.Point(143, 50)
        Me.fraMemo.Name = "fraMemo"
        Me.fraMemo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMemo.Size = New System.Drawing.Size(401, 329)
        Me.fraMemo.TabIndex = 51
        Me.fraMemo.TabStop = False
        '
        'txtMem
        '
        Me.txtMem.AcceptsReturn = True
        Me.txtMem.BackColor = System.Drawing.SystemColors.Window
        Me.txtMem.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMem.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMem.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMem.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMem.Location = New System.Drawing.Point(9, 28)
        Me.txtMem.MaxLength = 0
        Me.txtMem.Multiline = True
        Me.txtMem.Name = "txtMem"
        Me.txtMem.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMem.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMem.Size = New System.Drawing.Size(382, 260)
        Me.txtMem.TabIndex = 52
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(0, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(577, 17)
        Me.Label30.TabIndex = 55
        Me.Label30.Text = " Memo"
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.Window
        Me.Label31.Location = New System.Drawing.Point(240, 304)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(73, 17)
        Me.Label31.TabIndex = 54
        Me.Label31.Text = "Cancel"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.Window
        Me.Label32.Location = New System.Drawing.Point(320, 304)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(73, 17)
        Me.Label32.TabIndex = 53
        Me.Label32.Text = "Save"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmLog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(697, 514)
        Me.Controls.Add(Me.Frame)
        Me.Controls.Add(Me.fraMemo)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(1, 20)
        Me.Name = "frmLog"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Mail Log"
        Me.Frame.ResumeLayout(False)
        Me.Frame.PerformLayout()
        Me.fraMail.ResumeLayout(False)
        Me.fraMail.PerformLayout()
        Me.fraEnable.ResumeLayout(False)
        Me.fraEnable.PerformLayout()
        Me.fraMemo.ResumeLayout(False)
        Me.fraMemo.PerformLayout()
        Me.ResumeLayout(False)

	End Sub
    Friend WithEvents txtStartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtEndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtRec As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtSent As System.Windows.Forms.DateTimePicker
    Friend WithEvents cboClientG As System.Windows.Forms.TextBox
#End Region
End Class
