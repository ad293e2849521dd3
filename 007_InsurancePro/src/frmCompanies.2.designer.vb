Partial Class frmCompanies
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCompanies))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lstCompanies = New System.Windows.Forms.ListBox()
        Me.btnAddCommPercent = New System.Windows.Forms.Button()
        Me.txtAdd2 = New System.Windows.Forms.TextBox()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.cboState = New System.Windows.Forms.ComboBox()
        Me.txtAcode = New System.Windows.Forms.TextBox()
        Me.txtCity = New System.Windows.Forms.TextBox()
        Me.txtAdd = New System.Windows.Forms.TextBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtZip = New System.Windows.Forms.TextBox()
        Me.txtWebsite = New System.Windows.Forms.TextBox()
        Me.txtComm = New System.Windows.Forms.TextBox()
        Me.fraCoPer = New System.Windows.Forms.GroupBox()
        Me.dgComm = New System.Windows.Forms.DataGridView()
        Me.colCommissionType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colNew = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colRenew = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompanyIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CommPerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IpmainDataSet = New InsurancePro.ipmainDataSet()
        Me.btnAddCommission = New System.Windows.Forms.Button()
        Me.cboComType = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me._Label4_3 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblHeadComm = New System.Windows.Forms.Label()
        Me.btnCloseCommissions = New System.Windows.Forms.Button()
        Me.btnDeleteCommission = New System.Windows.Forms.Button()
        Me.fraNAIC = New System.Windows.Forms.GroupBox()
        Me.dgNAIC = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.companyID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NAICcodesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblHead = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me._Label4_1 = New System.Windows.Forms.Label()
        Me.btnCloseNAIC = New System.Windows.Forms.Button()
        Me.btnDeleteNAIC = New System.Windows.Forms.Button()
        Me.Frame = New System.Windows.Forms.Panel()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblNAIC = New System.Windows.Forms.LinkLabel()
        Me.lblStat = New System.Windows.Forms.LinkLabel()
        Me.lblEdit = New System.Windows.Forms.LinkLabel()
        Me.lblDelCo = New System.Windows.Forms.LinkLabel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblAdd = New System.Windows.Forms.LinkLabel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabMain = New System.Windows.Forms.TabPage()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cboFeeOptions = New System.Windows.Forms.ComboBox()
        Me.mtbFax = New System.Windows.Forms.MaskedTextBox()
        Me.mtbPH1 = New System.Windows.Forms.MaskedTextBox()
        Me.chkCommissionOnFees = New System.Windows.Forms.CheckBox()
        Me._Label3_0 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnSendEmail = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnGoWebsite = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cboPay = New System.Windows.Forms.ComboBox()
        Me.cboBase = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cboColl = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me._Label4_0 = New System.Windows.Forms.Label()
        Me.chkMGA = New System.Windows.Forms.CheckBox()
        Me.tabMemo = New System.Windows.Forms.TabPage()
        Me.fraMemo = New System.Windows.Forms.Panel()
        Me.btnCancelMemo = New System.Windows.Forms.Button()
        Me.btnSaveMemo = New System.Windows.Forms.Button()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.tabAttachments = New System.Windows.Forms.TabPage()
        Me.lblPreview = New System.Windows.Forms.Label()
        Me.chkSortImagesAlphabetically = New System.Windows.Forms.CheckBox()
        Me.lnkImageDelete = New System.Windows.Forms.LinkLabel()
        Me.lnkImageRename = New System.Windows.Forms.LinkLabel()
        Me.lnkImageOpen = New System.Windows.Forms.LinkLabel()
        Me.lnkScan = New System.Windows.Forms.LinkLabel()
        Me.imgPreview = New System.Windows.Forms.PictureBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.PdfViewer2 = New System.Windows.Forms.WebBrowser()
        Me.lstDesc = New System.Windows.Forms.ListBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tabIntegration = New System.Windows.Forms.TabPage()
        Me.pnlIntegration = New System.Windows.Forms.Panel()
        Me.pnlAgencyBuzzLocID = New System.Windows.Forms.Panel()
        Me.btnABCompCancel = New System.Windows.Forms.Button()
        Me.btnABCompSave = New System.Windows.Forms.Button()
        Me.dgvAgencyBuzzCompID = New System.Windows.Forms.DataGridView()
        Me.ABCompID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompAddress = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompAddress2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grpAgencyBuzz = New System.Windows.Forms.GroupBox()
        Me.lnkAgencyBuzzCompID = New System.Windows.Forms.LinkLabel()
        Me.Line3 = New System.Windows.Forms.Label()
        Me.lblDetail = New System.Windows.Forms.Label()
        Me.dlgLogoOpen = New System.Windows.Forms.OpenFileDialog()
        Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.CommPerTableAdapter = New InsurancePro.ipmainDataSetTableAdapters.CommPerTableAdapter()
        Me.NAICcodesTableAdapter = New InsurancePro.ipmainDataSetTableAdapters.NAICcodesTableAdapter()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.ttlCompanies = New TitleBar()
        Me.fraCoPer.SuspendLayout()
        CType(Me.dgComm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommPerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IpmainDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraNAIC.SuspendLayout()
        CType(Me.dgNAIC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NAICcodesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tabMain.SuspendLayout()
        Me.tabMemo.SuspendLayout()
        Me.fraMemo.SuspendLayout()
        Me.tabAttachments.SuspendLayout()
        CType(Me.imgPreview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabIntegration.SuspendLayout()
        Me.pnlIntegration.SuspendLayout()
        Me.pnlAgencyBuzzLocID.SuspendLayout()
        CType(Me.dgvAgencyBuzzCompID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpAgencyBuzz.SuspendLayout()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lstCompanies
        '
        Me.lstCompanies.BackColor = System.Drawing.Color.White
        Me.lstCompanies.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstCompanies.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstCompanies.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstCompanies.IntegralHeight = False
        Me.lstCompanies.ItemHeight = 14
        Me.lstCompanies.Location = New System.Drawing.Point(17, 35)
        Me.lstCompanies.Name = "lstCompanies"
        Me.lstCompanies.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstCompanies.Size = New System.Drawing.Size(174, 250)
        Me.lstCompanies.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.lstCompanies, "List of Companies")
        '
        'btnAddCommPercent
        '
        Me.btnAddCommPercent.AutoSize = True
        Me.btnAddCommPercent.BackColor = System.Drawing.SystemColors.Control
        Me.btnAddCommPercent.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnAddCommPercent.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddCommPercent.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnAddCommPercent.Location = New System.Drawing.Point(274, 206)
        Me.btnAddCommPercent.Name = "btnAddCommPercent"
        Me.btnAddCommPercent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnAddCommPercent.Size = New System.Drawing.Size(101, 25)
        Me.btnAddCommPercent.TabIndex = 22
        Me.btnAddCommPercent.Text = "Add Comm %"
        Me.ToolTip1.SetToolTip(Me.btnAddCommPercent, "Setup other Commissions")
        Me.btnAddCommPercent.UseVisualStyleBackColor = True
        '
        'txtAdd2
        '
        Me.txtAdd2.AcceptsReturn = True
        Me.txtAdd2.BackColor = System.Drawing.Color.White
        Me.txtAdd2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAdd2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAdd2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAdd2.Location = New System.Drawing.Point(143, 54)
        Me.txtAdd2.MaxLength = 49
        Me.txtAdd2.Name = "txtAdd2"
        Me.txtAdd2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAdd2.Size = New System.Drawing.Size(232, 21)
        Me.txtAdd2.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.txtAdd2, "Street Address")
        '
        'txtEmail
        '
        Me.txtEmail.AcceptsReturn = True
        Me.txtEmail.BackColor = System.Drawing.Color.White
        Me.txtEmail.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEmail.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmail.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEmail.Location = New System.Drawing.Point(143, 134)
        Me.txtEmail.MaxLength = 90
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEmail.Size = New System.Drawing.Size(173, 21)
        Me.txtEmail.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.txtEmail, "Email Address")
        '
        'cboState
        '
        Me.cboState.BackColor = System.Drawing.Color.White
        Me.cboState.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboState.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboState.Font = New System.Drawing.Font("Arial", 7.25!)
        Me.cboState.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboState.Location = New System.Drawing.Point(246, 77)
        Me.cboState.Name = "cboState"
        Me.cboState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboState.Size = New System.Drawing.Size(44, 21)
        Me.cboState.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.cboState, "State")
        '
        'txtAcode
        '
        Me.txtAcode.AcceptsReturn = True
        Me.txtAcode.BackColor = System.Drawing.Color.White
        Me.txtAcode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAcode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAcode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAcode.Location = New System.Drawing.Point(143, 185)
        Me.txtAcode.MaxLength = 20
        Me.txtAcode.Name = "txtAcode"
        Me.txtAcode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAcode.Size = New System.Drawing.Size(125, 21)
        Me.txtAcode.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.txtAcode, "Agency Code")
        '
        'txtCity
        '
        Me.txtCity.AcceptsReturn = True
        Me.txtCity.BackColor = System.Drawing.Color.White
        Me.txtCity.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCity.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCity.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCity.Location = New System.Drawing.Point(143, 77)
        Me.txtCity.MaxLength = 20
        Me.txtCity.Name = "txtCity"
        Me.txtCity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCity.Size = New System.Drawing.Size(97, 21)
        Me.txtCity.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.txtCity, "City")
        '
        'txtAdd
        '
        Me.txtAdd.AcceptsReturn = True
        Me.txtAdd.BackColor = System.Drawing.Color.White
        Me.txtAdd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAdd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAdd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAdd.Location = New System.Drawing.Point(143, 31)
        Me.txtAdd.MaxLength = 49
        Me.txtAdd.Name = "txtAdd"
        Me.txtAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAdd.Size = New System.Drawing.Size(232, 21)
        Me.txtAdd.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.txtAdd, "Street Address")
        '
        'txtName
        '
        Me.txtName.AcceptsReturn = True
        Me.txtName.BackColor = System.Drawing.Color.White
        Me.txtName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtName.Location = New System.Drawing.Point(143, 8)
        Me.txtName.MaxLength = 50
        Me.txtName.Name = "txtName"
        Me.txtName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtName.Size = New System.Drawing.Size(232, 21)
        Me.txtName.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.txtName, "Name of the Company")
        '
        'txtZip
        '
        Me.txtZip.AcceptsReturn = True
        Me.txtZip.BackColor = System.Drawing.Color.White
        Me.txtZip.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZip.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtZip.Location = New System.Drawing.Point(295, 77)
        Me.txtZip.MaxLength = 10
        Me.txtZip.Name = "txtZip"
        Me.txtZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtZip.Size = New System.Drawing.Size(80, 21)
        Me.txtZip.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.txtZip, "Zip Code")
        '
        'txtWebsite
        '
        Me.txtWebsite.AcceptsReturn = True
        Me.txtWebsite.BackColor = System.Drawing.Color.White
        Me.txtWebsite.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWebsite.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWebsite.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWebsite.Location = New System.Drawing.Point(143, 157)
        Me.txtWebsite.MaxLength = 90
        Me.txtWebsite.Name = "txtWebsite"
        Me.txtWebsite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWebsite.Size = New System.Drawing.Size(173, 21)
        Me.txtWebsite.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.txtWebsite, "Company Website")
        '
        'txtComm
        '
        Me.txtComm.AcceptsReturn = True
        Me.txtComm.BackColor = System.Drawing.Color.White
        Me.txtComm.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtComm.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtComm.Location = New System.Drawing.Point(143, 208)
        Me.txtComm.MaxLength = 5
        Me.txtComm.Name = "txtComm"
        Me.txtComm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtComm.Size = New System.Drawing.Size(125, 21)
        Me.txtComm.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.txtComm, "Default Commission % enter numbers only")
        '
        'fraCoPer
        '
        Me.fraCoPer.BackColor = System.Drawing.Color.White
        Me.fraCoPer.Controls.Add(Me.dgComm)
        Me.fraCoPer.Controls.Add(Me.btnAddCommission)
        Me.fraCoPer.Controls.Add(Me.cboComType)
        Me.fraCoPer.Controls.Add(Me.Label16)
        Me.fraCoPer.Controls.Add(Me._Label4_3)
        Me.fraCoPer.Controls.Add(Me.Label18)
        Me.fraCoPer.Controls.Add(Me.lblHeadComm)
        Me.fraCoPer.Controls.Add(Me.btnCloseCommissions)
        Me.fraCoPer.Controls.Add(Me.btnDeleteCommission)
        Me.fraCoPer.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCoPer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraCoPer.Location = New System.Drawing.Point(109, 65)
        Me.fraCoPer.Name = "fraCoPer"
        Me.fraCoPer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraCoPer.Size = New System.Drawing.Size(387, 333)
        Me.fraCoPer.TabIndex = 88
        Me.fraCoPer.TabStop = False
        Me.fraCoPer.Text = "Manage NAIC Codes for Company"
        '
        'dgComm
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Lavender
        Me.dgComm.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgComm.AutoGenerateColumns = False
        Me.dgComm.BackgroundColor = System.Drawing.Color.White
        Me.dgComm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgComm.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        Me.dgComm.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgComm.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colCommissionType, Me.colNew, Me.colRenew, Me.CompanyIDDataGridViewTextBoxColumn})
        Me.dgComm.DataSource = Me.CommPerBindingSource
        Me.dgComm.GridColor = System.Drawing.Color.Gainsboro
        Me.dgComm.Location = New System.Drawing.Point(14, 88)
        Me.dgComm.Name = "dgComm"
        Me.dgComm.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgComm.RowHeadersWidth = 20
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgComm.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.dgComm.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgComm.Size = New System.Drawing.Size(359, 198)
        Me.dgComm.TabIndex = 6
        '
        'colCommissionType
        '
        Me.colCommissionType.DataPropertyName = "Type"
        Me.colCommissionType.HeaderText = "Commission Type"
        Me.colCommissionType.Name = "colCommissionType"
        Me.colCommissionType.Width = 150
        '
        'colNew
        '
        Me.colNew.DataPropertyName = "newPercent"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "P2"
        Me.colNew.DefaultCellStyle = DataGridViewCellStyle7
        Me.colNew.HeaderText = "New%"
        Me.colNew.Name = "colNew"
        Me.colNew.Width = 80
        '
        'colRenew
        '
        Me.colRenew.DataPropertyName = "renewPercent"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "P2"
        Me.colRenew.DefaultCellStyle = DataGridViewCellStyle8
        Me.colRenew.HeaderText = "Renew%"
        Me.colRenew.Name = "colRenew"
        Me.colRenew.Width = 80
        '
        'CompanyIDDataGridViewTextBoxColumn
        '
        Me.CompanyIDDataGridViewTextBoxColumn.DataPropertyName = "companyID"
        Me.CompanyIDDataGridViewTextBoxColumn.HeaderText = "companyID"
        Me.CompanyIDDataGridViewTextBoxColumn.Name = "CompanyIDDataGridViewTextBoxColumn"
        Me.CompanyIDDataGridViewTextBoxColumn.Visible = False
        '
        'CommPerBindingSource
        '
        Me.CommPerBindingSource.DataMember = "CommPer"
        Me.CommPerBindingSource.DataSource = Me.IpmainDataSet
        '
        'IpmainDataSet
        '
        Me.IpmainDataSet.DataSetName = "ipmainDataSet"
        Me.IpmainDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnAddCommission
        '
        Me.btnAddCommission.BackColor = System.Drawing.SystemColors.Control
        Me.btnAddCommission.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnAddCommission.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddCommission.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnAddCommission.Location = New System.Drawing.Point(324, 59)
        Me.btnAddCommission.Name = "btnAddCommission"
        Me.btnAddCommission.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnAddCommission.Size = New System.Drawing.Size(49, 24)
        Me.btnAddCommission.TabIndex = 5
        Me.btnAddCommission.Text = "Add"
        Me.btnAddCommission.UseVisualStyleBackColor = True
        '
        'cboComType
        '
        Me.cboComType.BackColor = System.Drawing.SystemColors.Window
        Me.cboComType.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboComType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboComType.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboComType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboComType.Location = New System.Drawing.Point(147, 60)
        Me.cboComType.Name = "cboComType"
        Me.cboComType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboComType.Size = New System.Drawing.Size(171, 22)
        Me.cboComType.TabIndex = 4
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(11, 63)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(112, 14)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "Type of Comm to Add:"
        '
        '_Label4_3
        '
        Me._Label4_3.BackColor = System.Drawing.Color.White
        Me._Label4_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_3, CType(3, Short))
        Me._Label4_3.Location = New System.Drawing.Point(11, 22)
        Me._Label4_3.Name = "_Label4_3"
        Me._Label4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_3.Size = New System.Drawing.Size(298, 13)
        Me._Label4_3.TabIndex = 1
        Me._Label4_3.Text = "To Edit, select record and double-click or press F2"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(11, 42)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(282, 14)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "To Add, select last blank line and double-click or press F2"
        '
        'lblHeadComm
        '
        Me.lblHeadComm.BackColor = System.Drawing.SystemColors.ControlText
        Me.lblHeadComm.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHeadComm.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeadComm.ForeColor = System.Drawing.Color.White
        Me.lblHeadComm.Location = New System.Drawing.Point(0, 0)
        Me.lblHeadComm.Name = "lblHeadComm"
        Me.lblHeadComm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHeadComm.Size = New System.Drawing.Size(577, 17)
        Me.lblHeadComm.TabIndex = 0
        Me.lblHeadComm.Text = " Setup Commissions for Company"
        Me.lblHeadComm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCloseCommissions
        '
        Me.btnCloseCommissions.BackColor = System.Drawing.SystemColors.Control
        Me.btnCloseCommissions.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnCloseCommissions.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCloseCommissions.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCloseCommissions.Location = New System.Drawing.Point(296, 291)
        Me.btnCloseCommissions.Name = "btnCloseCommissions"
        Me.btnCloseCommissions.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnCloseCommissions.Size = New System.Drawing.Size(77, 33)
        Me.btnCloseCommissions.TabIndex = 8
        Me.btnCloseCommissions.Text = "Close"
        Me.btnCloseCommissions.UseVisualStyleBackColor = True
        '
        'btnDeleteCommission
        '
        Me.btnDeleteCommission.BackColor = System.Drawing.SystemColors.Control
        Me.btnDeleteCommission.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnDeleteCommission.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteCommission.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDeleteCommission.Location = New System.Drawing.Point(14, 291)
        Me.btnDeleteCommission.Name = "btnDeleteCommission"
        Me.btnDeleteCommission.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnDeleteCommission.Size = New System.Drawing.Size(77, 33)
        Me.btnDeleteCommission.TabIndex = 7
        Me.btnDeleteCommission.Text = "Delete"
        Me.btnDeleteCommission.UseVisualStyleBackColor = True
        '
        'fraNAIC
        '
        Me.fraNAIC.BackColor = System.Drawing.Color.White
        Me.fraNAIC.Controls.Add(Me.dgNAIC)
        Me.fraNAIC.Controls.Add(Me.lblHead)
        Me.fraNAIC.Controls.Add(Me.Label17)
        Me.fraNAIC.Controls.Add(Me._Label4_1)
        Me.fraNAIC.Controls.Add(Me.btnCloseNAIC)
        Me.fraNAIC.Controls.Add(Me.btnDeleteNAIC)
        Me.fraNAIC.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraNAIC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraNAIC.Location = New System.Drawing.Point(109, 64)
        Me.fraNAIC.Name = "fraNAIC"
        Me.fraNAIC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraNAIC.Size = New System.Drawing.Size(387, 335)
        Me.fraNAIC.TabIndex = 80
        Me.fraNAIC.TabStop = False
        Me.fraNAIC.Text = "Manage NAIC Codes for Company"
        '
        'dgNAIC
        '
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.Lavender
        Me.dgNAIC.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.dgNAIC.AutoGenerateColumns = False
        Me.dgNAIC.BackgroundColor = System.Drawing.Color.White
        Me.dgNAIC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgNAIC.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        Me.dgNAIC.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgNAIC.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.companyID, Me.IdDataGridViewTextBoxColumn})
        Me.dgNAIC.DataSource = Me.NAICcodesBindingSource
        Me.dgNAIC.GridColor = System.Drawing.Color.Gainsboro
        Me.dgNAIC.Location = New System.Drawing.Point(14, 61)
        Me.dgNAIC.Name = "dgNAIC"
        Me.dgNAIC.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgNAIC.RowHeadersWidth = 20
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgNAIC.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.dgNAIC.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgNAIC.Size = New System.Drawing.Size(359, 226)
        Me.dgNAIC.TabIndex = 3
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "NAIC"
        Me.DataGridViewTextBoxColumn1.HeaderText = "NAIC Code"
        Me.DataGridViewTextBoxColumn1.MaxInputLength = 10
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 110
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Name"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn2.HeaderText = "Company/Description"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 190
        '
        'companyID
        '
        Me.companyID.DataPropertyName = "companyID"
        Me.companyID.HeaderText = "companyID"
        Me.companyID.Name = "companyID"
        Me.companyID.Visible = False
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'NAICcodesBindingSource
        '
        Me.NAICcodesBindingSource.DataMember = "NAICcodes"
        Me.NAICcodesBindingSource.DataSource = Me.IpmainDataSet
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
        Me.lblHead.TabIndex = 0
        Me.lblHead.Text = " Manage NAIC Codes for Company"
        Me.lblHead.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(11, 41)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(282, 14)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "To Add, select last blank line and double-click or press F2"
        '
        '_Label4_1
        '
        Me._Label4_1.BackColor = System.Drawing.Color.White
        Me._Label4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_1, CType(1, Short))
        Me._Label4_1.Location = New System.Drawing.Point(11, 22)
        Me._Label4_1.Name = "_Label4_1"
        Me._Label4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_1.Size = New System.Drawing.Size(298, 13)
        Me._Label4_1.TabIndex = 1
        Me._Label4_1.Text = "To Edit, select record and double-click or press F2"
        '
        'btnCloseNAIC
        '
        Me.btnCloseNAIC.Location = New System.Drawing.Point(299, 293)
        Me.btnCloseNAIC.Name = "btnCloseNAIC"
        Me.btnCloseNAIC.Size = New System.Drawing.Size(74, 33)
        Me.btnCloseNAIC.TabIndex = 5
        Me.btnCloseNAIC.Text = "Close"
        Me.btnCloseNAIC.UseVisualStyleBackColor = True
        '
        'btnDeleteNAIC
        '
        Me.btnDeleteNAIC.Location = New System.Drawing.Point(14, 293)
        Me.btnDeleteNAIC.Name = "btnDeleteNAIC"
        Me.btnDeleteNAIC.Size = New System.Drawing.Size(74, 33)
        Me.btnDeleteNAIC.TabIndex = 4
        Me.btnDeleteNAIC.Text = "Delete"
        Me.btnDeleteNAIC.UseVisualStyleBackColor = True
        '
        'Frame
        '
        Me.Frame.BackColor = System.Drawing.Color.White
        Me.Frame.Controls.Add(Me.btnSave)
        Me.Frame.Controls.Add(Me.btnCancel)
        Me.Frame.Controls.Add(Me.Panel1)
        Me.Frame.Controls.Add(Me.TabControl1)
        Me.Frame.Controls.Add(Me.lstCompanies)
        Me.Frame.Controls.Add(Me.Line3)
        Me.Frame.Controls.Add(Me.lblDetail)
        Me.Frame.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Frame.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame.Location = New System.Drawing.Point(0, 0)
        Me.Frame.Name = "Frame"
        Me.Frame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame.Size = New System.Drawing.Size(600, 474)
        Me.Frame.TabIndex = 0
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(445, 427)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(68, 32)
        Me.btnSave.TabIndex = 32
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(519, 429)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(68, 32)
        Me.btnCancel.TabIndex = 33
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblNAIC)
        Me.Panel1.Controls.Add(Me.lblStat)
        Me.Panel1.Controls.Add(Me.lblEdit)
        Me.Panel1.Controls.Add(Me.lblDelCo)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.lblAdd)
        Me.Panel1.Location = New System.Drawing.Point(17, 291)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(143, 111)
        Me.Panel1.TabIndex = 2
        '
        'lblNAIC
        '
        Me.lblNAIC.AutoSize = True
        Me.lblNAIC.BackColor = System.Drawing.Color.White
        Me.lblNAIC.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNAIC.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNAIC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblNAIC.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lblNAIC.LinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblNAIC.Location = New System.Drawing.Point(3, 94)
        Me.lblNAIC.Name = "lblNAIC"
        Me.lblNAIC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNAIC.Size = New System.Drawing.Size(96, 14)
        Me.lblNAIC.TabIndex = 6
        Me.lblNAIC.TabStop = True
        Me.lblNAIC.Text = "Setup NAIC Codes"
        Me.lblNAIC.Visible = False
        Me.lblNAIC.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        '
        'lblStat
        '
        Me.lblStat.AutoSize = True
        Me.lblStat.BackColor = System.Drawing.Color.White
        Me.lblStat.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStat.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblStat.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lblStat.LinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblStat.Location = New System.Drawing.Point(3, 75)
        Me.lblStat.Name = "lblStat"
        Me.lblStat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStat.Size = New System.Drawing.Size(98, 14)
        Me.lblStat.TabIndex = 5
        Me.lblStat.TabStop = True
        Me.lblStat.Text = "Print Mailing Labels"
        Me.lblStat.Visible = False
        Me.lblStat.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        '
        'lblEdit
        '
        Me.lblEdit.AutoSize = True
        Me.lblEdit.BackColor = System.Drawing.Color.White
        Me.lblEdit.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEdit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEdit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblEdit.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lblEdit.LinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblEdit.Location = New System.Drawing.Point(3, 36)
        Me.lblEdit.Name = "lblEdit"
        Me.lblEdit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEdit.Size = New System.Drawing.Size(93, 14)
        Me.lblEdit.TabIndex = 3
        Me.lblEdit.TabStop = True
        Me.lblEdit.Text = "Edit Company Info"
        Me.lblEdit.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        '
        'lblDelCo
        '
        Me.lblDelCo.AutoSize = True
        Me.lblDelCo.BackColor = System.Drawing.Color.White
        Me.lblDelCo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDelCo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDelCo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblDelCo.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lblDelCo.LinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblDelCo.Location = New System.Drawing.Point(3, 55)
        Me.lblDelCo.Name = "lblDelCo"
        Me.lblDelCo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDelCo.Size = New System.Drawing.Size(85, 14)
        Me.lblDelCo.TabIndex = 4
        Me.lblDelCo.TabStop = True
        Me.lblDelCo.Text = "Delete Company"
        Me.lblDelCo.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(3, -3)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(121, 17)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "OPTIONS"
        '
        'lblAdd
        '
        Me.lblAdd.AutoSize = True
        Me.lblAdd.BackColor = System.Drawing.Color.White
        Me.lblAdd.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAdd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblAdd.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lblAdd.LinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblAdd.Location = New System.Drawing.Point(3, 17)
        Me.lblAdd.Name = "lblAdd"
        Me.lblAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAdd.Size = New System.Drawing.Size(109, 14)
        Me.lblAdd.TabIndex = 2
        Me.lblAdd.TabStop = True
        Me.lblAdd.Text = "Add a new Company"
        Me.lblAdd.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabMain)
        Me.TabControl1.Controls.Add(Me.tabMemo)
        Me.TabControl1.Controls.Add(Me.tabAttachments)
        Me.TabControl1.Controls.Add(Me.tabIntegration)
        Me.TabControl1.Location = New System.Drawing.Point(199, 13)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(392, 395)
        Me.TabControl1.TabIndex = 3
        '
        'tabMain
        '
        Me.tabMain.BackColor = System.Drawing.Color.White
        Me.tabMain.Controls.Add(Me.Label14)
        Me.tabMain.Controls.Add(Me.cboFeeOptions)
        Me.tabMain.Controls.Add(Me.mtbFax)
        Me.tabMain.Controls.Add(Me.mtbPH1)
        Me.tabMain.Controls.Add(Me.chkCommissionOnFees)
        Me.tabMain.Controls.Add(Me._Label3_0)
        Me.tabMain.Controls.Add(Me.txtComm)
        Me.tabMain.Controls.Add(Me.txtAdd)
        Me.tabMain.Controls.Add(Me.txtName)
        Me.tabMain.Controls.Add(Me.btnAddCommPercent)
        Me.tabMain.Controls.Add(Me.txtAdd2)
        Me.tabMain.Controls.Add(Me.Label13)
        Me.tabMain.Controls.Add(Me.btnSendEmail)
        Me.tabMain.Controls.Add(Me.Label9)
        Me.tabMain.Controls.Add(Me.btnGoWebsite)
        Me.tabMain.Controls.Add(Me.Label6)
        Me.tabMain.Controls.Add(Me.txtEmail)
        Me.tabMain.Controls.Add(Me.Label7)
        Me.tabMain.Controls.Add(Me.cboPay)
        Me.tabMain.Controls.Add(Me.cboBase)
        Me.tabMain.Controls.Add(Me.Label8)
        Me.tabMain.Controls.Add(Me.cboState)
        Me.tabMain.Controls.Add(Me.Label11)
        Me.tabMain.Controls.Add(Me.txtAcode)
        Me.tabMain.Controls.Add(Me.cboColl)
        Me.tabMain.Controls.Add(Me.Label1)
        Me.tabMain.Controls.Add(Me.txtCity)
        Me.tabMain.Controls.Add(Me.Label2)
        Me.tabMain.Controls.Add(Me.Label10)
        Me.tabMain.Controls.Add(Me.txtZip)
        Me.tabMain.Controls.Add(Me._Label4_0)
        Me.tabMain.Controls.Add(Me.txtWebsite)
        Me.tabMain.Controls.Add(Me.chkMGA)
        Me.tabMain.Location = New System.Drawing.Point(4, 23)
        Me.tabMain.Margin = New System.Windows.Forms.Padding(0)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.Size = New System.Drawing.Size(384, 368)
        Me.tabMain.TabIndex = 0
        Me.tabMain.Text = "Main"
        Me.tabMain.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(6, 309)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(91, 15)
        Me.Label14.TabIndex = 35
        Me.Label14.Text = "Company Fees"
        '
        'cboFeeOptions
        '
        Me.cboFeeOptions.BackColor = System.Drawing.Color.White
        Me.cboFeeOptions.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboFeeOptions.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFeeOptions.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFeeOptions.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboFeeOptions.Items.AddRange(New Object() {"Collected upfront" & Global.Microsoft.VisualBasic.ChrW(9), "Divided among Payments"})
        Me.cboFeeOptions.Location = New System.Drawing.Point(143, 305)
        Me.cboFeeOptions.Name = "cboFeeOptions"
        Me.cboFeeOptions.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboFeeOptions.Size = New System.Drawing.Size(232, 23)
        Me.cboFeeOptions.TabIndex = 36
        '
        'mtbFax
        '
        Me.mtbFax.Location = New System.Drawing.Point(292, 105)
        Me.mtbFax.Mask = "(999) 000-0000"
        Me.mtbFax.Name = "mtbFax"
        Me.mtbFax.Size = New System.Drawing.Size(83, 20)
        Me.mtbFax.TabIndex = 34
        '
        'mtbPH1
        '
        Me.mtbPH1.Location = New System.Drawing.Point(142, 106)
        Me.mtbPH1.Mask = "(999) 000-0000"
        Me.mtbPH1.Name = "mtbPH1"
        Me.mtbPH1.Size = New System.Drawing.Size(87, 20)
        Me.mtbPH1.TabIndex = 33
        '
        'chkCommissionOnFees
        '
        Me.chkCommissionOnFees.AutoSize = True
        Me.chkCommissionOnFees.BackColor = System.Drawing.Color.Transparent
        Me.chkCommissionOnFees.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkCommissionOnFees.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCommissionOnFees.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCommissionOnFees.Location = New System.Drawing.Point(9, 331)
        Me.chkCommissionOnFees.Name = "chkCommissionOnFees"
        Me.chkCommissionOnFees.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkCommissionOnFees.Size = New System.Drawing.Size(184, 19)
        Me.chkCommissionOnFees.TabIndex = 32
        Me.chkCommissionOnFees.Text = "Collect Commisson on Fees"
        Me.chkCommissionOnFees.UseVisualStyleBackColor = False
        '
        '_Label3_0
        '
        Me._Label3_0.AutoSize = True
        Me._Label3_0.BackColor = System.Drawing.Color.Transparent
        Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
        Me._Label3_0.Location = New System.Drawing.Point(6, 284)
        Me._Label3_0.Name = "_Label3_0"
        Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_0.Size = New System.Drawing.Size(104, 15)
        Me._Label3_0.TabIndex = 27
        Me._Label3_0.Text = "Agency Payments"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(6, 11)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(41, 15)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Name"
        '
        'btnSendEmail
        '
        Me.btnSendEmail.BackColor = System.Drawing.SystemColors.Control
        Me.btnSendEmail.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSendEmail.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSendEmail.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSendEmail.Location = New System.Drawing.Point(331, 132)
        Me.btnSendEmail.Name = "btnSendEmail"
        Me.btnSendEmail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnSendEmail.Size = New System.Drawing.Size(50, 23)
        Me.btnSendEmail.TabIndex = 14
        Me.btnSendEmail.Text = "Send"
        Me.btnSendEmail.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(6, 211)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(93, 15)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Commission %"
        '
        'btnGoWebsite
        '
        Me.btnGoWebsite.BackColor = System.Drawing.SystemColors.Control
        Me.btnGoWebsite.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnGoWebsite.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGoWebsite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnGoWebsite.Location = New System.Drawing.Point(331, 156)
        Me.btnGoWebsite.Name = "btnGoWebsite"
        Me.btnGoWebsite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnGoWebsite.Size = New System.Drawing.Size(49, 23)
        Me.btnGoWebsite.TabIndex = 17
        Me.btnGoWebsite.Text = "Go"
        Me.btnGoWebsite.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(252, 109)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(26, 15)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Fax"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(6, 160)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(52, 15)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Website"
        '
        'cboPay
        '
        Me.cboPay.BackColor = System.Drawing.Color.White
        Me.cboPay.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboPay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPay.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPay.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboPay.Items.AddRange(New Object() {"Agency Check", "Direct Debit", "Deduct from Commission"})
        Me.cboPay.Location = New System.Drawing.Point(143, 280)
        Me.cboPay.Name = "cboPay"
        Me.cboPay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboPay.Size = New System.Drawing.Size(232, 23)
        Me.cboPay.TabIndex = 28
        '
        'cboBase
        '
        Me.cboBase.BackColor = System.Drawing.Color.White
        Me.cboBase.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboBase.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBase.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboBase.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboBase.Items.AddRange(New Object() {"Premium for entire term", "Month to Month Payment"})
        Me.cboBase.Location = New System.Drawing.Point(143, 256)
        Me.cboBase.Name = "cboBase"
        Me.cboBase.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboBase.Size = New System.Drawing.Size(232, 23)
        Me.cboBase.TabIndex = 26
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(6, 109)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(43, 15)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Phone"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(5, 34)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(53, 15)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Address"
        '
        'cboColl
        '
        Me.cboColl.BackColor = System.Drawing.Color.White
        Me.cboColl.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboColl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboColl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboColl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboColl.Items.AddRange(New Object() {"Check to Agency", "Agency retains from Downpayment", "Direct Deposit"})
        Me.cboColl.Location = New System.Drawing.Point(143, 231)
        Me.cboColl.Name = "cboColl"
        Me.cboColl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboColl.Size = New System.Drawing.Size(232, 23)
        Me.cboColl.TabIndex = 24
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(6, 235)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(137, 15)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "Commission Collection"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(6, 188)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(79, 15)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Agency Code"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(6, 260)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(134, 15)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "Commission based on"
        '
        '_Label4_0
        '
        Me._Label4_0.AutoSize = True
        Me._Label4_0.BackColor = System.Drawing.Color.Transparent
        Me._Label4_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_0, CType(0, Short))
        Me._Label4_0.Location = New System.Drawing.Point(6, 137)
        Me._Label4_0.Name = "_Label4_0"
        Me._Label4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_0.Size = New System.Drawing.Size(39, 15)
        Me._Label4_0.TabIndex = 12
        Me._Label4_0.Text = "Email"
        '
        'chkMGA
        '
        Me.chkMGA.AutoSize = True
        Me.chkMGA.BackColor = System.Drawing.Color.Transparent
        Me.chkMGA.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkMGA.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMGA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMGA.Location = New System.Drawing.Point(9, 348)
        Me.chkMGA.Name = "chkMGA"
        Me.chkMGA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkMGA.Size = New System.Drawing.Size(210, 19)
        Me.chkMGA.TabIndex = 29
        Me.chkMGA.Text = "General Agent / Wholesale Broker"
        Me.chkMGA.UseVisualStyleBackColor = False
        '
        'tabMemo
        '
        Me.tabMemo.BackColor = System.Drawing.Color.White
        Me.tabMemo.Controls.Add(Me.fraMemo)
        Me.tabMemo.Location = New System.Drawing.Point(4, 23)
        Me.tabMemo.Name = "tabMemo"
        Me.tabMemo.Size = New System.Drawing.Size(384, 384)
        Me.tabMemo.TabIndex = 1
        Me.tabMemo.Text = "Memo"
        Me.tabMemo.UseVisualStyleBackColor = True
        '
        'fraMemo
        '
        Me.fraMemo.BackColor = System.Drawing.Color.White
        Me.fraMemo.Controls.Add(Me.btnCancelMemo)
        Me.fraMemo.Controls.Add(Me.btnSaveMemo)
        Me.fraMemo.Controls.Add(Me.txtNotes)
        Me.fraMemo.Controls.Add(Me.Label30)
        Me.fraMemo.Cursor = System.Windows.Forms.Cursors.Default
        Me.fraMemo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraMemo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMemo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fraMemo.Location = New System.Drawing.Point(0, 0)
        Me.fraMemo.Margin = New System.Windows.Forms.Padding(0)
        Me.fraMemo.Name = "fraMemo"
        Me.fraMemo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMemo.Size = New System.Drawing.Size(384, 384)
        Me.fraMemo.TabIndex = 0
        '
        'btnCancelMemo
        '
        Me.btnCancelMemo.Location = New System.Drawing.Point(311, 327)
        Me.btnCancelMemo.Name = "btnCancelMemo"
        Me.btnCancelMemo.Size = New System.Drawing.Size(68, 35)
        Me.btnCancelMemo.TabIndex = 3
        Me.btnCancelMemo.Text = "Cancel"
        Me.btnCancelMemo.UseVisualStyleBackColor = True
        '
        'btnSaveMemo
        '
        Me.btnSaveMemo.Location = New System.Drawing.Point(237, 327)
        Me.btnSaveMemo.Name = "btnSaveMemo"
        Me.btnSaveMemo.Size = New System.Drawing.Size(68, 35)
        Me.btnSaveMemo.TabIndex = 2
        Me.btnSaveMemo.Text = "Edit"
        Me.btnSaveMemo.UseVisualStyleBackColor = True
        '
        'txtNotes
        '
        Me.txtNotes.AcceptsReturn = True
        Me.txtNotes.BackColor = System.Drawing.Color.White
        Me.txtNotes.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNotes.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNotes.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNotes.Location = New System.Drawing.Point(7, 22)
        Me.txtNotes.MaxLength = 0
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNotes.Size = New System.Drawing.Size(371, 300)
        Me.txtNotes.TabIndex = 1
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
        Me.Label30.TabIndex = 0
        Me.Label30.Text = " Additional Information / Notes"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tabAttachments
        '
        Me.tabAttachments.BackColor = System.Drawing.Color.White
        Me.tabAttachments.Controls.Add(Me.lblPreview)
        Me.tabAttachments.Controls.Add(Me.chkSortImagesAlphabetically)
        Me.tabAttachments.Controls.Add(Me.lnkImageDelete)
        Me.tabAttachments.Controls.Add(Me.lnkImageRename)
        Me.tabAttachments.Controls.Add(Me.lnkImageOpen)
        Me.tabAttachments.Controls.Add(Me.lnkScan)
        Me.tabAttachments.Controls.Add(Me.imgPreview)
        Me.tabAttachments.Controls.Add(Me.Label19)
        Me.tabAttachments.Controls.Add(Me.PdfViewer2)
        Me.tabAttachments.Controls.Add(Me.lstDesc)
        Me.tabAttachments.Controls.Add(Me.Label5)
        Me.tabAttachments.Location = New System.Drawing.Point(4, 23)
        Me.tabAttachments.Margin = New System.Windows.Forms.Padding(0)
        Me.tabAttachments.Name = "tabAttachments"
        Me.tabAttachments.Size = New System.Drawing.Size(384, 384)
        Me.tabAttachments.TabIndex = 3
        Me.tabAttachments.Text = "Attachments"
        Me.tabAttachments.UseVisualStyleBackColor = True
        '
        'lblPreview
        '
        Me.lblPreview.BackColor = System.Drawing.Color.Transparent
        Me.lblPreview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPreview.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPreview.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPreview.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblPreview.Location = New System.Drawing.Point(204, 23)
        Me.lblPreview.Name = "lblPreview"
        Me.lblPreview.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPreview.Size = New System.Drawing.Size(169, 215)
        Me.lblPreview.TabIndex = 233
        Me.lblPreview.Text = "NO PREVIEW AVAILABLE"
        Me.lblPreview.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPreview.Visible = False
        '
        'chkSortImagesAlphabetically
        '
        Me.chkSortImagesAlphabetically.AutoSize = True
        Me.chkSortImagesAlphabetically.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSortImagesAlphabetically.Location = New System.Drawing.Point(43, 347)
        Me.chkSortImagesAlphabetically.Name = "chkSortImagesAlphabetically"
        Me.chkSortImagesAlphabetically.Size = New System.Drawing.Size(115, 18)
        Me.chkSortImagesAlphabetically.TabIndex = 232
        Me.chkSortImagesAlphabetically.Text = "Sort Alphabetically"
        Me.chkSortImagesAlphabetically.UseVisualStyleBackColor = True
        '
        'lnkImageDelete
        '
        Me.lnkImageDelete.AutoSize = True
        Me.lnkImageDelete.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lnkImageDelete.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkImageDelete.LinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lnkImageDelete.Location = New System.Drawing.Point(210, 321)
        Me.lnkImageDelete.Name = "lnkImageDelete"
        Me.lnkImageDelete.Size = New System.Drawing.Size(94, 14)
        Me.lnkImageDelete.TabIndex = 5
        Me.lnkImageDelete.TabStop = True
        Me.lnkImageDelete.Text = "Delete Attachment"
        '
        'lnkImageRename
        '
        Me.lnkImageRename.AutoSize = True
        Me.lnkImageRename.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lnkImageRename.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkImageRename.LinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lnkImageRename.Location = New System.Drawing.Point(210, 299)
        Me.lnkImageRename.Name = "lnkImageRename"
        Me.lnkImageRename.Size = New System.Drawing.Size(103, 14)
        Me.lnkImageRename.TabIndex = 4
        Me.lnkImageRename.TabStop = True
        Me.lnkImageRename.Text = "Rename Attachment"
        '
        'lnkImageOpen
        '
        Me.lnkImageOpen.AutoSize = True
        Me.lnkImageOpen.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lnkImageOpen.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkImageOpen.LinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lnkImageOpen.Location = New System.Drawing.Point(210, 277)
        Me.lnkImageOpen.Name = "lnkImageOpen"
        Me.lnkImageOpen.Size = New System.Drawing.Size(117, 14)
        Me.lnkImageOpen.TabIndex = 3
        Me.lnkImageOpen.TabStop = True
        Me.lnkImageOpen.Text = "Open in default viewer"
        '
        'lnkScan
        '
        Me.lnkScan.AutoSize = True
        Me.lnkScan.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lnkScan.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkScan.LinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lnkScan.Location = New System.Drawing.Point(210, 255)
        Me.lnkScan.Name = "lnkScan"
        Me.lnkScan.Size = New System.Drawing.Size(92, 14)
        Me.lnkScan.TabIndex = 2
        Me.lnkScan.TabStop = True
        Me.lnkScan.Text = "Scan a Document"
        '
        'imgPreview
        '
        Me.imgPreview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgPreview.Location = New System.Drawing.Point(204, 23)
        Me.imgPreview.Name = "imgPreview"
        Me.imgPreview.Size = New System.Drawing.Size(169, 215)
        Me.imgPreview.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgPreview.TabIndex = 231
        Me.imgPreview.TabStop = False
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label19.Location = New System.Drawing.Point(208, 26)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(167, 214)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "NO PREVIEW AVAILABLE"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label19.Visible = False
        '
        'PdfViewer2
        '
        Me.PdfViewer2.Location = New System.Drawing.Point(213, 30)
        Me.PdfViewer2.Name = "PdfViewer2"
        Me.PdfViewer2.Size = New System.Drawing.Size(157, 214)
        Me.PdfViewer2.TabIndex = 3
        '
        'lstDesc
        '
        Me.lstDesc.BackColor = System.Drawing.Color.White
        Me.lstDesc.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstDesc.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstDesc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstDesc.IntegralHeight = False
        Me.lstDesc.ItemHeight = 14
        Me.lstDesc.Items.AddRange(New Object() {STR_ADDNEWIMAGEFILE})
        Me.lstDesc.Location = New System.Drawing.Point(7, 23)
        Me.lstDesc.Name = "lstDesc"
        Me.lstDesc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstDesc.Size = New System.Drawing.Size(191, 321)
        Me.lstDesc.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(384, 18)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = " Documents / Images Attached to Insurance Company"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tabIntegration
        '
        Me.tabIntegration.Controls.Add(Me.pnlIntegration)
        Me.tabIntegration.Location = New System.Drawing.Point(4, 23)
        Me.tabIntegration.Name = "tabIntegration"
        Me.tabIntegration.Size = New System.Drawing.Size(384, 384)
        Me.tabIntegration.TabIndex = 4
        Me.tabIntegration.Text = "Integration"
        Me.tabIntegration.UseVisualStyleBackColor = True
        '
        'pnlIntegration
        '
        Me.pnlIntegration.Controls.Add(Me.pnlAgencyBuzzLocID)
        Me.pnlIntegration.Controls.Add(Me.grpAgencyBuzz)
        Me.pnlIntegration.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlIntegration.Location = New System.Drawing.Point(0, 0)
        Me.pnlIntegration.Name = "pnlIntegration"
        Me.pnlIntegration.Size = New System.Drawing.Size(384, 384)
        Me.pnlIntegration.TabIndex = 1
        '
        'pnlAgencyBuzzLocID
        '
        Me.pnlAgencyBuzzLocID.Controls.Add(Me.btnABCompCancel)
        Me.pnlAgencyBuzzLocID.Controls.Add(Me.btnABCompSave)
        Me.pnlAgencyBuzzLocID.Controls.Add(Me.dgvAgencyBuzzCompID)
        Me.pnlAgencyBuzzLocID.Location = New System.Drawing.Point(11, 61)
        Me.pnlAgencyBuzzLocID.Name = "pnlAgencyBuzzLocID"
        Me.pnlAgencyBuzzLocID.Size = New System.Drawing.Size(369, 302)
        Me.pnlAgencyBuzzLocID.TabIndex = 46
        Me.pnlAgencyBuzzLocID.Visible = False
        '
        'btnABCompCancel
        '
        Me.btnABCompCancel.Location = New System.Drawing.Point(185, 272)
        Me.btnABCompCancel.Name = "btnABCompCancel"
        Me.btnABCompCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnABCompCancel.TabIndex = 48
        Me.btnABCompCancel.Text = "Cancel"
        Me.btnABCompCancel.UseVisualStyleBackColor = True
        '
        'btnABCompSave
        '
        Me.btnABCompSave.Location = New System.Drawing.Point(92, 272)
        Me.btnABCompSave.Name = "btnABCompSave"
        Me.btnABCompSave.Size = New System.Drawing.Size(75, 23)
        Me.btnABCompSave.TabIndex = 47
        Me.btnABCompSave.Text = "Link"
        Me.btnABCompSave.UseVisualStyleBackColor = True
        '
        'dgvAgencyBuzzCompID
        '
        Me.dgvAgencyBuzzCompID.AllowUserToAddRows = False
        Me.dgvAgencyBuzzCompID.AllowUserToDeleteRows = False
        Me.dgvAgencyBuzzCompID.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ABCompID, Me.CompName, Me.CompAddress, Me.CompAddress2})
        Me.dgvAgencyBuzzCompID.Location = New System.Drawing.Point(10, 3)
        Me.dgvAgencyBuzzCompID.Name = "dgvAgencyBuzzCompID"
        Me.dgvAgencyBuzzCompID.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvAgencyBuzzCompID.Size = New System.Drawing.Size(345, 263)
        Me.dgvAgencyBuzzCompID.TabIndex = 41
        '
        'ABCompID
        '
        Me.ABCompID.DataPropertyName = "CompanyID"
        Me.ABCompID.Frozen = True
        Me.ABCompID.HeaderText = "LocationID"
        Me.ABCompID.Name = "ABCompID"
        Me.ABCompID.ReadOnly = True
        Me.ABCompID.Visible = False
        '
        'CompName
        '
        Me.CompName.DataPropertyName = "Company_name"
        Me.CompName.Frozen = True
        Me.CompName.HeaderText = "Name"
        Me.CompName.Name = "CompName"
        '
        'CompAddress
        '
        Me.CompAddress.DataPropertyName = "Company_street_1"
        Me.CompAddress.Frozen = True
        Me.CompAddress.HeaderText = "Address"
        Me.CompAddress.Name = "CompAddress"
        '
        'CompAddress2
        '
        Me.CompAddress2.DataPropertyName = "Company_street_2"
        Me.CompAddress2.Frozen = True
        Me.CompAddress2.HeaderText = "Address line 2"
        Me.CompAddress2.Name = "CompAddress2"
        '
        'grpAgencyBuzz
        '
        Me.grpAgencyBuzz.Controls.Add(Me.lnkAgencyBuzzCompID)
        Me.grpAgencyBuzz.ForeColor = System.Drawing.Color.Black
        Me.grpAgencyBuzz.Location = New System.Drawing.Point(11, 3)
        Me.grpAgencyBuzz.Name = "grpAgencyBuzz"
        Me.grpAgencyBuzz.Padding = New System.Windows.Forms.Padding(4)
        Me.grpAgencyBuzz.Size = New System.Drawing.Size(298, 46)
        Me.grpAgencyBuzz.TabIndex = 43
        Me.grpAgencyBuzz.TabStop = False
        Me.grpAgencyBuzz.Text = "AgencyBuzz  Company ID"
        '
        'lnkAgencyBuzzCompID
        '
        Me.lnkAgencyBuzzCompID.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lnkAgencyBuzzCompID.AutoSize = True
        Me.lnkAgencyBuzzCompID.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkAgencyBuzzCompID.LinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lnkAgencyBuzzCompID.Location = New System.Drawing.Point(7, 23)
        Me.lnkAgencyBuzzCompID.Name = "lnkAgencyBuzzCompID"
        Me.lnkAgencyBuzzCompID.Size = New System.Drawing.Size(117, 14)
        Me.lnkAgencyBuzzCompID.TabIndex = 57
        Me.lnkAgencyBuzzCompID.TabStop = True
        Me.lnkAgencyBuzzCompID.Text = "Click Here to Configure"
        Me.lnkAgencyBuzzCompID.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line3.Location = New System.Drawing.Point(10, 408)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(583, 1)
        Me.Line3.TabIndex = 4
        '
        'lblDetail
        '
        Me.lblDetail.BackColor = System.Drawing.Color.White
        Me.lblDetail.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDetail.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDetail.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDetail.Location = New System.Drawing.Point(14, 17)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDetail.Size = New System.Drawing.Size(121, 17)
        Me.lblDetail.TabIndex = 0
        Me.lblDetail.Text = "COMPANIES"
        '
        'CommPerTableAdapter
        '
        Me.CommPerTableAdapter.ClearBeforeFill = True
        '
        'NAICcodesTableAdapter
        '
        Me.NAICcodesTableAdapter.ClearBeforeFill = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.ttlCompanies)
        Me.SplitContainer1.Panel1MinSize = 40
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Frame)
        Me.SplitContainer1.Panel2MinSize = 43
        Me.SplitContainer1.Size = New System.Drawing.Size(600, 519)
        Me.SplitContainer1.SplitterDistance = 41
        Me.SplitContainer1.TabIndex = 89
        '
        'ttlCompanies
        '
        Me.ttlCompanies.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ttlCompanies.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.ttlCompanies.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ttlCompanies.HighlightColor = System.Drawing.Color.AliceBlue
        Me.ttlCompanies.HighlightColorTransparency = 40
        Me.ttlCompanies.Icon = Global.InsurancePro.My.Resources.Resources.applications32x32
        Me.ttlCompanies.IconLeftAlignment = 0.03R
        Me.ttlCompanies.IconTransparencyColor = System.Drawing.Color.MidnightBlue
        Me.ttlCompanies.Location = New System.Drawing.Point(0, 0)
        Me.ttlCompanies.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.ttlCompanies.Name = "ttlCompanies"
        Me.ttlCompanies.Size = New System.Drawing.Size(600, 41)
        Me.ttlCompanies.TabIndex = 1
        Me.ttlCompanies.Text = "Companies"
        Me.ttlCompanies.TextLeftAlignment = 0.01R
        '
        'frmCompanies
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(600, 519)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.fraNAIC)
        Me.Controls.Add(Me.fraCoPer)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(1, 20)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCompanies"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Insurance Companies"
        Me.fraCoPer.ResumeLayout(False)
        Me.fraCoPer.PerformLayout()
        CType(Me.dgComm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommPerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IpmainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraNAIC.ResumeLayout(False)
        Me.fraNAIC.PerformLayout()
        CType(Me.dgNAIC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NAICcodesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.tabMain.ResumeLayout(False)
        Me.tabMain.PerformLayout()
        Me.tabMemo.ResumeLayout(False)
        Me.fraMemo.ResumeLayout(False)
        Me.fraMemo.PerformLayout()
        Me.tabAttachments.ResumeLayout(False)
        Me.tabAttachments.PerformLayout()
        CType(Me.imgPreview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabIntegration.ResumeLayout(False)
        Me.pnlIntegration.ResumeLayout(False)
        Me.pnlAgencyBuzzLocID.ResumeLayout(False)
        CType(Me.dgvAgencyBuzzCompID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpAgencyBuzz.ResumeLayout(False)
        Me.grpAgencyBuzz.PerformLayout()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
