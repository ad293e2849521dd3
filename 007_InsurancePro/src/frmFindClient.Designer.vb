<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFindClient
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
        Me.MdiParent = frmMain
        frmMain.Show()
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
	Public WithEvents _lvFind_ColumnHeader_1 As System.Windows.Forms.ColumnHeader
	Public WithEvents _lvFind_ColumnHeader_2 As System.Windows.Forms.ColumnHeader
	Public WithEvents _lvFind_ColumnHeader_3 As System.Windows.Forms.ColumnHeader
	Public WithEvents _lvFind_ColumnHeader_4 As System.Windows.Forms.ColumnHeader
	Public WithEvents _lvFind_ColumnHeader_5 As System.Windows.Forms.ColumnHeader
	Public WithEvents _lvFind_ColumnHeader_6 As System.Windows.Forms.ColumnHeader
	Public WithEvents _lvFind_ColumnHeader_7 As System.Windows.Forms.ColumnHeader
	Public WithEvents _lvFind_ColumnHeader_8 As System.Windows.Forms.ColumnHeader
	Public WithEvents _lvFind_ColumnHeader_9 As System.Windows.Forms.ColumnHeader
	Public WithEvents _lvFind_ColumnHeader_10 As System.Windows.Forms.ColumnHeader
    Public WithEvents lvFind As System.Windows.Forms.ListView
	Public WithEvents cboAgencyLocation As System.Windows.Forms.ComboBox
	Public WithEvents txtFNum As System.Windows.Forms.TextBox
	Public WithEvents txtClientAddress As System.Windows.Forms.TextBox
	Public WithEvents txtClientName As System.Windows.Forms.TextBox
	Public WithEvents txtPolicy As System.Windows.Forms.TextBox
	Public WithEvents txtPhone As System.Windows.Forms.TextBox
	Public WithEvents cboType As System.Windows.Forms.ComboBox
	Public WithEvents cboSort As System.Windows.Forms.ComboBox
	Public WithEvents chkDates As System.Windows.Forms.CheckBox
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Line3 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents lblHomePhone As System.Windows.Forms.Label
	Public WithEvents Label15 As System.Windows.Forms.Label
	Public WithEvents lblDateTo As System.Windows.Forms.Label
	Public WithEvents lblMsg As System.Windows.Forms.Label
	Public WithEvents Line4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Frame As System.Windows.Forms.Panel
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFindClient))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cboAgencyLocation = New System.Windows.Forms.ComboBox()
        Me.txtFNum = New System.Windows.Forms.TextBox()
        Me.txtClientAddress = New System.Windows.Forms.TextBox()
        Me.txtClientName = New System.Windows.Forms.TextBox()
        Me.txtPolicy = New System.Windows.Forms.TextBox()
        Me.txtPhone = New System.Windows.Forms.TextBox()
        Me.cboType = New System.Windows.Forms.ComboBox()
        Me.cboSort = New System.Windows.Forms.ComboBox()
        Me.lnkHideShow = New System.Windows.Forms.LinkLabel()
        Me.txtDLNumber = New System.Windows.Forms.TextBox()
        Me.Frame = New System.Windows.Forms.Panel()
        Me.splitTop = New System.Windows.Forms.SplitContainer()
        Me.IFormPanel1 = New iFormControls.iFormPanel()
        Me.IFormAlphaColor1 = New iFormControls.iFormAlphaColor()
        Me.chkDates = New System.Windows.Forms.CheckBox()
        Me.chkRestrictMaxResults = New System.Windows.Forms.CheckBox()
        Me.grpSortBy = New System.Windows.Forms.GroupBox()
        Me.grpDates = New System.Windows.Forms.GroupBox()
        Me.txtStartDate = New System.Windows.Forms.DateTimePicker()
        Me.txtEndDate = New System.Windows.Forms.DateTimePicker()
        Me.lblDateTo = New System.Windows.Forms.Label()
        Me.grpMaxResults = New System.Windows.Forms.GroupBox()
        Me.nudMaxResults = New System.Windows.Forms.NumericUpDown()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.chkGroup = New System.Windows.Forms.CheckBox()
        Me.Line4 = New System.Windows.Forms.Label()
        Me.grpPolicyParms = New System.Windows.Forms.GroupBox()
        Me.lblDL = New System.Windows.Forms.Label()
        Me.cboPhoneFilter = New System.Windows.Forms.ComboBox()
        Me.cboNameFilterType = New System.Windows.Forms.ComboBox()
        Me.txtCompany = New System.Windows.Forms.TextBox()
        Me.grpPolicyStatus = New System.Windows.Forms.GroupBox()
        Me.chklbPolicyStatus = New System.Windows.Forms.CheckedListBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblHomePhone = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.splitBottom = New System.Windows.Forms.SplitContainer()
        Me.splitResults = New System.Windows.Forms.SplitContainer()
        Me.lvFind = New System.Windows.Forms.ListView()
        Me._lvFind_ColumnHeader_1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me._lvFind_ColumnHeader_2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me._lvFind_ColumnHeader_3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me._lvFind_ColumnHeader_4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me._lvFind_ColumnHeader_5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me._lvFind_ColumnHeader_6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me._lvFind_ColumnHeader_7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me._lvFind_ColumnHeader_8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me._lvFind_ColumnHeader_9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me._lvFind_ColumnHeader_10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.waitLoop = New iFormControls.iFormLoadingLoop(Me.components)
        Me.Line3 = New System.Windows.Forms.Label()
        Me.lblMsg = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSelect = New System.Windows.Forms.Button()
        Me.cboAddressFilterType = New System.Windows.Forms.ComboBox()
        Me.Frame.SuspendLayout()
        CType(Me.splitTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitTop.Panel1.SuspendLayout()
        Me.splitTop.Panel2.SuspendLayout()
        Me.splitTop.SuspendLayout()
        Me.IFormPanel1.SuspendLayout()
        Me.grpSortBy.SuspendLayout()
        Me.grpDates.SuspendLayout()
        Me.grpMaxResults.SuspendLayout()
        CType(Me.nudMaxResults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPolicyParms.SuspendLayout()
        Me.grpPolicyStatus.SuspendLayout()
        CType(Me.splitBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitBottom.Panel1.SuspendLayout()
        Me.splitBottom.Panel2.SuspendLayout()
        Me.splitBottom.SuspendLayout()
        CType(Me.splitResults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitResults.Panel1.SuspendLayout()
        Me.splitResults.Panel2.SuspendLayout()
        Me.splitResults.SuspendLayout()
        Me.SuspendLayout()
        '
        'cboAgencyLocation
        '
        Me.cboAgencyLocation.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.cboAgencyLocation.BackColor = System.Drawing.SystemColors.Window
        Me.cboAgencyLocation.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboAgencyLocation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAgencyLocation.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAgencyLocation.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboAgencyLocation.Items.AddRange(New Object() {"Client Name", "Last Name", "Effective Date", "Policy Type", "Company", "File Number"})
        Me.cboAgencyLocation.Location = New System.Drawing.Point(123, 194)
        Me.cboAgencyLocation.Name = "cboAgencyLocation"
        Me.cboAgencyLocation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboAgencyLocation.Size = New System.Drawing.Size(295, 22)
        Me.cboAgencyLocation.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.cboAgencyLocation, "Choose Policy Type")
        '
        'txtFNum
        '
        Me.txtFNum.AcceptsReturn = True
        Me.txtFNum.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtFNum.BackColor = System.Drawing.Color.White
        Me.txtFNum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFNum.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFNum.Location = New System.Drawing.Point(123, 148)
        Me.txtFNum.MaximumSize = New System.Drawing.Size(387, 20)
        Me.txtFNum.MaxLength = 0
        Me.txtFNum.Name = "txtFNum"
        Me.txtFNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFNum.Size = New System.Drawing.Size(295, 20)
        Me.txtFNum.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.txtFNum, "Search by File Number")
        '
        'txtClientAddress
        '
        Me.txtClientAddress.AcceptsReturn = True
        Me.txtClientAddress.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtClientAddress.BackColor = System.Drawing.Color.White
        Me.txtClientAddress.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtClientAddress.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClientAddress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtClientAddress.Location = New System.Drawing.Point(209, 126)
        Me.txtClientAddress.MaximumSize = New System.Drawing.Size(387, 20)
        Me.txtClientAddress.MaxLength = 0
        Me.txtClientAddress.Name = "txtClientAddress"
        Me.txtClientAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtClientAddress.Size = New System.Drawing.Size(210, 20)
        Me.txtClientAddress.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.txtClientAddress, "Search by Client's Address")
        '
        'txtClientName
        '
        Me.txtClientName.AcceptsReturn = True
        Me.txtClientName.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtClientName.BackColor = System.Drawing.Color.White
        Me.txtClientName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtClientName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClientName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtClientName.Location = New System.Drawing.Point(209, 14)
        Me.txtClientName.MaximumSize = New System.Drawing.Size(387, 20)
        Me.txtClientName.MaxLength = 0
        Me.txtClientName.Name = "txtClientName"
        Me.txtClientName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtClientName.Size = New System.Drawing.Size(209, 20)
        Me.txtClientName.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.txtClientName, "Enter ANY part of the policy holder's name to search")
        '
        'txtPolicy
        '
        Me.txtPolicy.AcceptsReturn = True
        Me.txtPolicy.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtPolicy.BackColor = System.Drawing.Color.White
        Me.txtPolicy.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPolicy.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPolicy.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPolicy.Location = New System.Drawing.Point(123, 37)
        Me.txtPolicy.MaximumSize = New System.Drawing.Size(387, 20)
        Me.txtPolicy.MaxLength = 0
        Me.txtPolicy.Name = "txtPolicy"
        Me.txtPolicy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPolicy.Size = New System.Drawing.Size(295, 20)
        Me.txtPolicy.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.txtPolicy, "Enter ANY part of the policy number to search")
        '
        'txtPhone
        '
        Me.txtPhone.AcceptsReturn = True
        Me.txtPhone.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtPhone.BackColor = System.Drawing.Color.White
        Me.txtPhone.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPhone.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPhone.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPhone.Location = New System.Drawing.Point(209, 61)
        Me.txtPhone.MaximumSize = New System.Drawing.Size(387, 20)
        Me.txtPhone.MaxLength = 0
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPhone.Size = New System.Drawing.Size(209, 20)
        Me.txtPhone.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.txtPhone, "Search by home phone,cell phone or work phone. Search is performed from right to " & _
        "left, so entering in 4 digits will return all policies with phone numbers that ha" & _
        "ve a matching last 4 digits.")
        '
        'cboType
        '
        Me.cboType.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.cboType.BackColor = System.Drawing.SystemColors.Window
        Me.cboType.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboType.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboType.Items.AddRange(New Object() {"Auto", "Home Owner", "Commercial", "Health", "Life", "Other", "All"})
        Me.cboType.Location = New System.Drawing.Point(123, 170)
        Me.cboType.Name = "cboType"
        Me.cboType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboType.Size = New System.Drawing.Size(295, 22)
        Me.cboType.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.cboType, "Choose Policy Type")
        '
        'cboSort
        '
        Me.cboSort.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboSort.BackColor = System.Drawing.SystemColors.Window
        Me.cboSort.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSort.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSort.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboSort.Items.AddRange(New Object() {"Client Name", "Last Name", "Effective Date", "Policy Type", "Company", "File Number"})
        Me.cboSort.Location = New System.Drawing.Point(36, 16)
        Me.cboSort.Name = "cboSort"
        Me.cboSort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboSort.Size = New System.Drawing.Size(176, 22)
        Me.cboSort.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.cboSort, "Choose Policy Type")
        '
        'lnkHideShow
        '
        Me.lnkHideShow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkHideShow.AutoSize = True
        Me.lnkHideShow.BackColor = System.Drawing.Color.White
        Me.lnkHideShow.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkHideShow.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkHideShow.LinkColor = System.Drawing.Color.CornflowerBlue
        Me.lnkHideShow.Location = New System.Drawing.Point(690, 0)
        Me.lnkHideShow.Name = "lnkHideShow"
        Me.lnkHideShow.Size = New System.Drawing.Size(150, 16)
        Me.lnkHideShow.TabIndex = 0
        Me.lnkHideShow.TabStop = True
        Me.lnkHideShow.Text = "Hide Search Parameters"
        Me.ToolTip1.SetToolTip(Me.lnkHideShow, "Click here to hide and show the search parameters")
        '
        'txtDLNumber
        '
        Me.txtDLNumber.AcceptsReturn = True
        Me.txtDLNumber.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtDLNumber.BackColor = System.Drawing.Color.White
        Me.txtDLNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDLNumber.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDLNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDLNumber.Location = New System.Drawing.Point(123, 82)
        Me.txtDLNumber.MaximumSize = New System.Drawing.Size(387, 20)
        Me.txtDLNumber.MaxLength = 80
        Me.txtDLNumber.Name = "txtDLNumber"
        Me.txtDLNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDLNumber.Size = New System.Drawing.Size(295, 20)
        Me.txtDLNumber.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.txtDLNumber, "Search by Drivers License Number")
        '
        'Frame
        '
        Me.Frame.BackColor = System.Drawing.Color.White
        Me.Frame.Controls.Add(Me.splitTop)
        Me.Frame.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Frame.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame.Location = New System.Drawing.Point(0, 0)
        Me.Frame.Name = "Frame"
        Me.Frame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame.Size = New System.Drawing.Size(843, 558)
        Me.Frame.TabIndex = 0
        '
        'splitTop
        '
        Me.splitTop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitTop.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.splitTop.Location = New System.Drawing.Point(0, 0)
        Me.splitTop.Name = "splitTop"
        Me.splitTop.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'splitTop.Panel1
        '
        Me.splitTop.Panel1.Controls.Add(Me.IFormPanel1)
        '
        'splitTop.Panel2
        '
        Me.splitTop.Panel2.Controls.Add(Me.splitBottom)
        Me.splitTop.Size = New System.Drawing.Size(843, 558)
        Me.splitTop.SplitterDistance = 244
        Me.splitTop.SplitterWidth = 6
        Me.splitTop.TabIndex = 3
        Me.splitTop.TabStop = False
        '
        'IFormPanel1
        '
        Me.IFormPanel1.BackColor = System.Drawing.Color.Transparent
        Me.IFormPanel1.Border = False
        Me.IFormPanel1.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.IFormPanel1.Colors.Add(Me.IFormAlphaColor1)
        Me.IFormPanel1.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.IFormPanel1.Controls.Add(Me.chkDates)
        Me.IFormPanel1.Controls.Add(Me.chkRestrictMaxResults)
        Me.IFormPanel1.Controls.Add(Me.grpSortBy)
        Me.IFormPanel1.Controls.Add(Me.grpDates)
        Me.IFormPanel1.Controls.Add(Me.grpMaxResults)
        Me.IFormPanel1.Controls.Add(Me.btnSearch)
        Me.IFormPanel1.Controls.Add(Me.chkGroup)
        Me.IFormPanel1.Controls.Add(Me.Line4)
        Me.IFormPanel1.Controls.Add(Me.grpPolicyParms)
        Me.IFormPanel1.CornerRadius = 20
        Me.IFormPanel1.Corners = CType(0, iFormControls.Corner)
        Me.IFormPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IFormPanel1.Gradient = False
        Me.IFormPanel1.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.IFormPanel1.GradientOffset = 1.0!
        Me.IFormPanel1.GradientSize = New System.Drawing.Size(0, 0)
        Me.IFormPanel1.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.IFormPanel1.Grayscale = False
        Me.IFormPanel1.Image = CType(resources.GetObject("IFormPanel1.Image"), System.Drawing.Image)
        Me.IFormPanel1.ImageAlpha = 20
        Me.IFormPanel1.ImagePadding = New System.Windows.Forms.Padding(5, 10, 5, 5)
        Me.IFormPanel1.ImagePosition = CType(1, iFormControls.ImagePosition)
        Me.IFormPanel1.ImageSize = New System.Drawing.Size(150, 150)
        Me.IFormPanel1.Location = New System.Drawing.Point(0, 0)
        Me.IFormPanel1.Name = "IFormPanel1"
        Me.IFormPanel1.Rounded = True
        Me.IFormPanel1.Size = New System.Drawing.Size(843, 244)
        Me.IFormPanel1.TabIndex = 0
        '
        'IFormAlphaColor1
        '
        Me.IFormAlphaColor1.Alpha = 255
        Me.IFormAlphaColor1.Color = System.Drawing.Color.Transparent
        Me.IFormAlphaColor1.Parent = Me.IFormPanel1
        '
        'chkDates
        '
        Me.chkDates.AutoSize = True
        Me.chkDates.BackColor = System.Drawing.Color.White
        Me.chkDates.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDates.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDates.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDates.Location = New System.Drawing.Point(585, 19)
        Me.chkDates.Name = "chkDates"
        Me.chkDates.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDates.Size = New System.Drawing.Size(145, 18)
        Me.chkDates.TabIndex = 1
        Me.chkDates.Text = "Restrict by date entered:"
        Me.chkDates.UseVisualStyleBackColor = False
        '
        'chkRestrictMaxResults
        '
        Me.chkRestrictMaxResults.AutoSize = True
        Me.chkRestrictMaxResults.BackColor = System.Drawing.Color.White
        Me.chkRestrictMaxResults.Checked = True
        Me.chkRestrictMaxResults.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRestrictMaxResults.Location = New System.Drawing.Point(585, 139)
        Me.chkRestrictMaxResults.Name = "chkRestrictMaxResults"
        Me.chkRestrictMaxResults.Size = New System.Drawing.Size(172, 18)
        Me.chkRestrictMaxResults.TabIndex = 4
        Me.chkRestrictMaxResults.Text = "Restrict Max Results Returned"
        Me.chkRestrictMaxResults.UseVisualStyleBackColor = False
        '
        'grpSortBy
        '
        Me.grpSortBy.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpSortBy.Controls.Add(Me.cboSort)
        Me.grpSortBy.ForeColor = System.Drawing.Color.Black
        Me.grpSortBy.Location = New System.Drawing.Point(578, 84)
        Me.grpSortBy.Name = "grpSortBy"
        Me.grpSortBy.Size = New System.Drawing.Size(247, 51)
        Me.grpSortBy.TabIndex = 3
        Me.grpSortBy.TabStop = False
        Me.grpSortBy.Text = "Sort By"
        '
        'grpDates
        '
        Me.grpDates.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpDates.Controls.Add(Me.txtStartDate)
        Me.grpDates.Controls.Add(Me.txtEndDate)
        Me.grpDates.Controls.Add(Me.lblDateTo)
        Me.grpDates.Enabled = False
        Me.grpDates.Location = New System.Drawing.Point(578, 21)
        Me.grpDates.Name = "grpDates"
        Me.grpDates.Size = New System.Drawing.Size(247, 51)
        Me.grpDates.TabIndex = 2
        Me.grpDates.TabStop = False
        '
        'txtStartDate
        '
        Me.txtStartDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtStartDate.Location = New System.Drawing.Point(30, 18)
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.Size = New System.Drawing.Size(82, 20)
        Me.txtStartDate.TabIndex = 0
        Me.txtStartDate.Value = New Date(2011, 10, 30, 0, 0, 0, 0)
        '
        'txtEndDate
        '
        Me.txtEndDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEndDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtEndDate.Location = New System.Drawing.Point(136, 18)
        Me.txtEndDate.Name = "txtEndDate"
        Me.txtEndDate.Size = New System.Drawing.Size(82, 20)
        Me.txtEndDate.TabIndex = 1
        '
        'lblDateTo
        '
        Me.lblDateTo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDateTo.AutoSize = True
        Me.lblDateTo.BackColor = System.Drawing.Color.White
        Me.lblDateTo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDateTo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDateTo.Location = New System.Drawing.Point(117, 21)
        Me.lblDateTo.Name = "lblDateTo"
        Me.lblDateTo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDateTo.Size = New System.Drawing.Size(16, 14)
        Me.lblDateTo.TabIndex = 14
        Me.lblDateTo.Text = "to"
        '
        'grpMaxResults
        '
        Me.grpMaxResults.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpMaxResults.Controls.Add(Me.nudMaxResults)
        Me.grpMaxResults.Location = New System.Drawing.Point(578, 141)
        Me.grpMaxResults.Name = "grpMaxResults"
        Me.grpMaxResults.Size = New System.Drawing.Size(247, 51)
        Me.grpMaxResults.TabIndex = 5
        Me.grpMaxResults.TabStop = False
        '
        'nudMaxResults
        '
        Me.nudMaxResults.Location = New System.Drawing.Point(6, 20)
        Me.nudMaxResults.Name = "nudMaxResults"
        Me.nudMaxResults.Size = New System.Drawing.Size(88, 20)
        Me.nudMaxResults.TabIndex = 0
        Me.nudMaxResults.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudMaxResults.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.BackColor = System.Drawing.SystemColors.Control
        Me.btnSearch.Location = New System.Drawing.Point(682, 201)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(143, 27)
        Me.btnSearch.TabIndex = 7
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'chkGroup
        '
        Me.chkGroup.AutoSize = True
        Me.chkGroup.Checked = My.MySettings.Default.FindGroup
        Me.chkGroup.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGroup.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "FindGroup", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkGroup.Location = New System.Drawing.Point(578, 205)
        Me.chkGroup.Name = "chkGroup"
        Me.chkGroup.Size = New System.Drawing.Size(95, 18)
        Me.chkGroup.TabIndex = 6
        Me.chkGroup.Text = "&Group Results"
        Me.chkGroup.UseVisualStyleBackColor = True
        '
        'Line4
        '
        Me.Line4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line4.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line4.Location = New System.Drawing.Point(16, 239)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(815, 1)
        Me.Line4.TabIndex = 30
        '
        'grpPolicyParms
        '
        Me.grpPolicyParms.BackColor = System.Drawing.Color.Transparent
        Me.grpPolicyParms.Controls.Add(Me.cboAddressFilterType)
        Me.grpPolicyParms.Controls.Add(Me.txtDLNumber)
        Me.grpPolicyParms.Controls.Add(Me.lblDL)
        Me.grpPolicyParms.Controls.Add(Me.cboPhoneFilter)
        Me.grpPolicyParms.Controls.Add(Me.cboNameFilterType)
        Me.grpPolicyParms.Controls.Add(Me.txtCompany)
        Me.grpPolicyParms.Controls.Add(Me.txtClientName)
        Me.grpPolicyParms.Controls.Add(Me.txtFNum)
        Me.grpPolicyParms.Controls.Add(Me.grpPolicyStatus)
        Me.grpPolicyParms.Controls.Add(Me.txtClientAddress)
        Me.grpPolicyParms.Controls.Add(Me.txtPolicy)
        Me.grpPolicyParms.Controls.Add(Me.Label15)
        Me.grpPolicyParms.Controls.Add(Me.txtPhone)
        Me.grpPolicyParms.Controls.Add(Me.cboAgencyLocation)
        Me.grpPolicyParms.Controls.Add(Me.Label2)
        Me.grpPolicyParms.Controls.Add(Me.lblHomePhone)
        Me.grpPolicyParms.Controls.Add(Me.cboType)
        Me.grpPolicyParms.Controls.Add(Me.Label9)
        Me.grpPolicyParms.Controls.Add(Me.Label4)
        Me.grpPolicyParms.Controls.Add(Me.Label8)
        Me.grpPolicyParms.Controls.Add(Me.Label10)
        Me.grpPolicyParms.Controls.Add(Me.Label3)
        Me.grpPolicyParms.ForeColor = System.Drawing.Color.Black
        Me.grpPolicyParms.Location = New System.Drawing.Point(19, 15)
        Me.grpPolicyParms.Name = "grpPolicyParms"
        Me.grpPolicyParms.Size = New System.Drawing.Size(553, 221)
        Me.grpPolicyParms.TabIndex = 0
        Me.grpPolicyParms.TabStop = False
        Me.grpPolicyParms.Text = "Policy Information"
        '
        'lblDL
        '
        Me.lblDL.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblDL.AutoSize = True
        Me.lblDL.BackColor = System.Drawing.Color.Transparent
        Me.lblDL.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDL.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDL.Location = New System.Drawing.Point(7, 84)
        Me.lblDL.Name = "lblDL"
        Me.lblDL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDL.Size = New System.Drawing.Size(117, 14)
        Me.lblDL.TabIndex = 24
        Me.lblDL.Tag = "1200"
        Me.lblDL.Text = "&Driver License Number"
        '
        'cboPhoneFilter
        '
        Me.cboPhoneFilter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPhoneFilter.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPhoneFilter.FormattingEnabled = True
        Me.cboPhoneFilter.ItemHeight = 12
        Me.cboPhoneFilter.Items.AddRange(New Object() {"Cell", "Home", "Work"})
        Me.cboPhoneFilter.Location = New System.Drawing.Point(123, 60)
        Me.cboPhoneFilter.Name = "cboPhoneFilter"
        Me.cboPhoneFilter.Size = New System.Drawing.Size(80, 20)
        Me.cboPhoneFilter.TabIndex = 22
        '
        'cboNameFilterType
        '
        Me.cboNameFilterType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNameFilterType.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboNameFilterType.FormattingEnabled = True
        Me.cboNameFilterType.ItemHeight = 12
        Me.cboNameFilterType.Items.AddRange(New Object() {"Contains", "Starts with", "Ends with"})
        Me.cboNameFilterType.Location = New System.Drawing.Point(123, 13)
        Me.cboNameFilterType.Name = "cboNameFilterType"
        Me.cboNameFilterType.Size = New System.Drawing.Size(80, 20)
        Me.cboNameFilterType.TabIndex = 0
        '
        'txtCompany
        '
        Me.txtCompany.AcceptsReturn = True
        Me.txtCompany.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtCompany.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtCompany.Location = New System.Drawing.Point(123, 104)
        Me.txtCompany.Name = "txtCompany"
        Me.txtCompany.Size = New System.Drawing.Size(295, 20)
        Me.txtCompany.TabIndex = 4
        '
        'grpPolicyStatus
        '
        Me.grpPolicyStatus.BackColor = System.Drawing.Color.Transparent
        Me.grpPolicyStatus.Controls.Add(Me.chklbPolicyStatus)
        Me.grpPolicyStatus.ForeColor = System.Drawing.Color.Black
        Me.grpPolicyStatus.Location = New System.Drawing.Point(425, 41)
        Me.grpPolicyStatus.Name = "grpPolicyStatus"
        Me.grpPolicyStatus.Size = New System.Drawing.Size(118, 110)
        Me.grpPolicyStatus.TabIndex = 9
        Me.grpPolicyStatus.TabStop = False
        Me.grpPolicyStatus.Text = "Policy Status"
        '
        'chklbPolicyStatus
        '
        Me.chklbPolicyStatus.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.chklbPolicyStatus.CheckOnClick = True
        Me.chklbPolicyStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chklbPolicyStatus.FormattingEnabled = True
        Me.chklbPolicyStatus.Items.AddRange(New Object() {"ALL", "Active", "Cancelled", "Expired", "Prospect", "Quote"})
        Me.chklbPolicyStatus.Location = New System.Drawing.Point(3, 16)
        Me.chklbPolicyStatus.Name = "chklbPolicyStatus"
        Me.chklbPolicyStatus.Size = New System.Drawing.Size(112, 91)
        Me.chklbPolicyStatus.TabIndex = 0
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(9, 108)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(52, 14)
        Me.Label15.TabIndex = 6
        Me.Label15.Tag = "1200"
        Me.Label15.Text = "&Company"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(9, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(34, 14)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "&Name"
        '
        'lblHomePhone
        '
        Me.lblHomePhone.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblHomePhone.AutoSize = True
        Me.lblHomePhone.BackColor = System.Drawing.Color.Transparent
        Me.lblHomePhone.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHomePhone.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHomePhone.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHomePhone.Location = New System.Drawing.Point(9, 64)
        Me.lblHomePhone.Name = "lblHomePhone"
        Me.lblHomePhone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHomePhone.Size = New System.Drawing.Size(37, 14)
        Me.lblHomePhone.TabIndex = 4
        Me.lblHomePhone.Tag = "1200"
        Me.lblHomePhone.Text = "P&hone"
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(9, 151)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(63, 14)
        Me.Label9.TabIndex = 10
        Me.Label9.Tag = "1200"
        Me.Label9.Text = "&File Number"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(9, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(75, 14)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "&Policy Number"
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(9, 129)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(77, 14)
        Me.Label8.TabIndex = 8
        Me.Label8.Tag = "1200"
        Me.Label8.Text = "Client &Address"
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(9, 197)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(48, 14)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "&Location"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(9, 173)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(30, 14)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "&Type"
        '
        'splitBottom
        '
        Me.splitBottom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitBottom.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.splitBottom.IsSplitterFixed = True
        Me.splitBottom.Location = New System.Drawing.Point(0, 0)
        Me.splitBottom.Name = "splitBottom"
        Me.splitBottom.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'splitBottom.Panel1
        '
        Me.splitBottom.Panel1.Controls.Add(Me.splitResults)
        '
        'splitBottom.Panel2
        '
        Me.splitBottom.Panel2.Controls.Add(Me.Line3)
        Me.splitBottom.Panel2.Controls.Add(Me.lblMsg)
        Me.splitBottom.Panel2.Controls.Add(Me.btnCancel)
        Me.splitBottom.Panel2.Controls.Add(Me.btnSelect)
        Me.splitBottom.Size = New System.Drawing.Size(843, 308)
        Me.splitBottom.SplitterDistance = 193
        Me.splitBottom.SplitterWidth = 6
        Me.splitBottom.TabIndex = 0
        '
        'splitResults
        '
        Me.splitResults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitResults.IsSplitterFixed = True
        Me.splitResults.Location = New System.Drawing.Point(0, 0)
        Me.splitResults.Name = "splitResults"
        Me.splitResults.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'splitResults.Panel1
        '
        Me.splitResults.Panel1.Controls.Add(Me.lnkHideShow)
        Me.splitResults.Panel1MinSize = 20
        '
        'splitResults.Panel2
        '
        Me.splitResults.Panel2.Controls.Add(Me.lvFind)
        Me.splitResults.Panel2.Controls.Add(Me.waitLoop)
        Me.splitResults.Size = New System.Drawing.Size(843, 193)
        Me.splitResults.SplitterDistance = 24
        Me.splitResults.SplitterWidth = 6
        Me.splitResults.TabIndex = 40
        '
        'lvFind
        '
        Me.lvFind.BackColor = System.Drawing.Color.White
        Me.lvFind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvFind.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me._lvFind_ColumnHeader_1, Me._lvFind_ColumnHeader_2, Me._lvFind_ColumnHeader_3, Me._lvFind_ColumnHeader_4, Me._lvFind_ColumnHeader_5, Me._lvFind_ColumnHeader_6, Me._lvFind_ColumnHeader_7, Me._lvFind_ColumnHeader_8, Me._lvFind_ColumnHeader_9, Me._lvFind_ColumnHeader_10})
        Me.lvFind.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvFind.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvFind.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lvFind.FullRowSelect = True
        Me.lvFind.GridLines = True
        Me.lvFind.HideSelection = False
        Me.lvFind.Location = New System.Drawing.Point(0, 0)
        Me.lvFind.MultiSelect = False
        Me.lvFind.Name = "lvFind"
        Me.lvFind.Size = New System.Drawing.Size(843, 163)
        Me.lvFind.TabIndex = 0
        Me.lvFind.UseCompatibleStateImageBehavior = False
        Me.lvFind.View = System.Windows.Forms.View.Details
        '
        '_lvFind_ColumnHeader_1
        '
        Me._lvFind_ColumnHeader_1.Text = "Eff Date"
        Me._lvFind_ColumnHeader_1.Width = 70
        '
        '_lvFind_ColumnHeader_2
        '
        Me._lvFind_ColumnHeader_2.Text = "Exp Date"
        Me._lvFind_ColumnHeader_2.Width = 70
        '
        '_lvFind_ColumnHeader_3
        '
        Me._lvFind_ColumnHeader_3.Text = "Client Name"
        Me._lvFind_ColumnHeader_3.Width = 124
        '
        '_lvFind_ColumnHeader_4
        '
        Me._lvFind_ColumnHeader_4.Text = "Type"
        Me._lvFind_ColumnHeader_4.Width = 90
        '
        '_lvFind_ColumnHeader_5
        '
        Me._lvFind_ColumnHeader_5.Text = "Co. Name"
        Me._lvFind_ColumnHeader_5.Width = 90
        '
        '_lvFind_ColumnHeader_6
        '
        Me._lvFind_ColumnHeader_6.Text = "Agent"
        Me._lvFind_ColumnHeader_6.Width = 80
        '
        '_lvFind_ColumnHeader_7
        '
        Me._lvFind_ColumnHeader_7.Text = "Policy #"
        Me._lvFind_ColumnHeader_7.Width = 80
        '
        '_lvFind_ColumnHeader_8
        '
        Me._lvFind_ColumnHeader_8.Text = "Status"
        Me._lvFind_ColumnHeader_8.Width = 70
        '
        '_lvFind_ColumnHeader_9
        '
        Me._lvFind_ColumnHeader_9.Text = "File Number"
        Me._lvFind_ColumnHeader_9.Width = 54
        '
        '_lvFind_ColumnHeader_10
        '
        Me._lvFind_ColumnHeader_10.Text = "Phone#"
        Me._lvFind_ColumnHeader_10.Width = 77
        '
        'waitLoop
        '
        Me.waitLoop.BackColor = System.Drawing.Color.Transparent
        Me.waitLoop.Color = System.Drawing.Color.CadetBlue
        Me.waitLoop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.waitLoop.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.waitLoop.InnerCircleRadius = 25
        Me.waitLoop.isRunning = True
        Me.waitLoop.Location = New System.Drawing.Point(0, 0)
        Me.waitLoop.LoopDensity = 30
        Me.waitLoop.LoopLineThickness = 2
        Me.waitLoop.Name = "waitLoop"
        Me.waitLoop.OuterCircleRadius = 35
        Me.waitLoop.RotationSpeed = 100
        Me.waitLoop.Size = New System.Drawing.Size(843, 163)
        Me.waitLoop.TabIndex = 0
        Me.waitLoop.Text = "IFormLoadingLoop1"
        '
        'Line3
        '
        Me.Line3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line3.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line3.Location = New System.Drawing.Point(13, 40)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(815, 1)
        Me.Line3.TabIndex = 2
        '
        'lblMsg
        '
        Me.lblMsg.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblMsg.BackColor = System.Drawing.Color.White
        Me.lblMsg.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMsg.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMsg.Location = New System.Drawing.Point(16, 61)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMsg.Size = New System.Drawing.Size(613, 17)
        Me.lblMsg.TabIndex = 3
        Me.lblMsg.Text = "Message"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(756, 44)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 37)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.BackColor = System.Drawing.SystemColors.Control
        Me.btnSelect.Location = New System.Drawing.Point(669, 44)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(75, 37)
        Me.btnSelect.TabIndex = 0
        Me.btnSelect.Text = "Select"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'cboAddressFilterType
        '
        Me.cboAddressFilterType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAddressFilterType.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAddressFilterType.FormattingEnabled = True
        Me.cboAddressFilterType.ItemHeight = 12
        Me.cboAddressFilterType.Items.AddRange(New Object() {"Contains", "Starts with", "Ends with"})
        Me.cboAddressFilterType.Location = New System.Drawing.Point(123, 126)
        Me.cboAddressFilterType.Name = "cboAddressFilterType"
        Me.cboAddressFilterType.Size = New System.Drawing.Size(80, 20)
        Me.cboAddressFilterType.TabIndex = 25
        '
        'frmFindClient
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(843, 558)
        Me.Controls.Add(Me.Frame)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(100, 100)
        Me.MinimumSize = New System.Drawing.Size(676, 487)
        Me.Name = "frmFindClient"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Find Existing Policies and Customers"
        Me.Frame.ResumeLayout(False)
        Me.splitTop.Panel1.ResumeLayout(False)
        Me.splitTop.Panel2.ResumeLayout(False)
        CType(Me.splitTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitTop.ResumeLayout(False)
        Me.IFormPanel1.ResumeLayout(False)
        Me.IFormPanel1.PerformLayout()
        Me.grpSortBy.ResumeLayout(False)
        Me.grpDates.ResumeLayout(False)
        Me.grpDates.PerformLayout()
        Me.grpMaxResults.ResumeLayout(False)
        CType(Me.nudMaxResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPolicyParms.ResumeLayout(False)
        Me.grpPolicyParms.PerformLayout()
        Me.grpPolicyStatus.ResumeLayout(False)
        Me.splitBottom.Panel1.ResumeLayout(False)
        Me.splitBottom.Panel2.ResumeLayout(False)
        CType(Me.splitBottom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitBottom.ResumeLayout(False)
        Me.splitResults.Panel1.ResumeLayout(False)
        Me.splitResults.Panel1.PerformLayout()
        Me.splitResults.Panel2.ResumeLayout(False)
        CType(Me.splitResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitResults.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtEndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtStartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkGroup As System.Windows.Forms.CheckBox
    Friend WithEvents waitLoop As iFormControls.iFormLoadingLoop
    Friend WithEvents splitTop As System.Windows.Forms.SplitContainer
    Friend WithEvents splitBottom As System.Windows.Forms.SplitContainer
    Friend WithEvents IFormPanel1 As iFormControls.iFormPanel
    Friend WithEvents IFormAlphaColor1 As iFormControls.iFormAlphaColor
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents grpDates As System.Windows.Forms.GroupBox
    Friend WithEvents chkRestrictMaxResults As System.Windows.Forms.CheckBox
    Friend WithEvents grpMaxResults As System.Windows.Forms.GroupBox
    Friend WithEvents nudMaxResults As System.Windows.Forms.NumericUpDown
    Friend WithEvents grpSortBy As System.Windows.Forms.GroupBox
    Friend WithEvents grpPolicyParms As System.Windows.Forms.GroupBox
    Friend WithEvents grpPolicyStatus As System.Windows.Forms.GroupBox
    Friend WithEvents chklbPolicyStatus As System.Windows.Forms.CheckedListBox
    Friend WithEvents lnkHideShow As System.Windows.Forms.LinkLabel
    Friend WithEvents splitResults As System.Windows.Forms.SplitContainer
    Friend WithEvents txtCompany As System.Windows.Forms.TextBox
    Friend WithEvents cboNameFilterType As System.Windows.Forms.ComboBox
    Friend WithEvents cboPhoneFilter As System.Windows.Forms.ComboBox
    Public WithEvents txtDLNumber As System.Windows.Forms.TextBox
    Public WithEvents lblDL As System.Windows.Forms.Label
    Friend WithEvents cboAddressFilterType As System.Windows.Forms.ComboBox
#End Region
End Class
