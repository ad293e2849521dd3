Partial Friend Class frmSelClients
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelClients))
        Dim GridViewComboBoxColumn1 As Telerik.WinControls.UI.GridViewComboBoxColumn = New Telerik.WinControls.UI.GridViewComboBoxColumn()
        Dim GridViewComboBoxColumn2 As Telerik.WinControls.UI.GridViewComboBoxColumn = New Telerik.WinControls.UI.GridViewComboBoxColumn()
        Dim GridViewComboBoxColumn3 As Telerik.WinControls.UI.GridViewComboBoxColumn = New Telerik.WinControls.UI.GridViewComboBoxColumn()
        Dim GridViewComboBoxColumn4 As Telerik.WinControls.UI.GridViewComboBoxColumn = New Telerik.WinControls.UI.GridViewComboBoxColumn()
        Dim GridViewTextBoxColumn1 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewCommandColumn1 As Telerik.WinControls.UI.GridViewCommandColumn = New Telerik.WinControls.UI.GridViewCommandColumn()
        Dim GridSortField1 As Telerik.WinControls.UI.GridSortField = New Telerik.WinControls.UI.GridSortField()
        Dim GridSortField2 As Telerik.WinControls.UI.GridSortField = New Telerik.WinControls.UI.GridSortField()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.imgHelp = New System.Windows.Forms.PictureBox()
        Me.imgLoad = New System.Windows.Forms.PictureBox()
        Me.imgSave = New System.Windows.Forms.PictureBox()
        Me.txtPolicy = New System.Windows.Forms.TextBox()
        Me.txtFName = New System.Windows.Forms.TextBox()
        Me._optDate_5 = New System.Windows.Forms.RadioButton()
        Me.rgvQuery = New Telerik.WinControls.UI.RadGridView()
        Me.cboField = New System.Windows.Forms.ComboBox()
        Me.txtEdit = New System.Windows.Forms.TextBox()
        Me.cboEdit = New System.Windows.Forms.ComboBox()
        Me.pnlPrintLabels = New System.Windows.Forms.Panel()
        Me.Line2 = New System.Windows.Forms.Label()
        Me.btnPrintPrintLabels = New System.Windows.Forms.Button()
        Me.btnCancelPrintLabels = New System.Windows.Forms.Button()
        Me.Picture2 = New System.Windows.Forms.PictureBox()
        Me.Picture1 = New System.Windows.Forms.PictureBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Picture4 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Picture3 = New System.Windows.Forms.PictureBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me._optLabel_0 = New System.Windows.Forms.RadioButton()
        Me.txtnCol = New System.Windows.Forms.TextBox()
        Me.box = New System.Windows.Forms.Label()
        Me._optLabel_1 = New System.Windows.Forms.RadioButton()
        Me.Label14 = New System.Windows.Forms.Label()
        Me._optLabel_2 = New System.Windows.Forms.RadioButton()
        Me.txtnRow = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtHeight = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtWidth = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Frame = New System.Windows.Forms.Panel()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.pnlMoreOptions = New System.Windows.Forms.Panel()
        Me.btnMoreOptSelect = New System.Windows.Forms.Button()
        Me.btnCancelOptions = New System.Windows.Forms.Button()
        Me.grpStep4 = New System.Windows.Forms.GroupBox()
        Me.grpOtherOptions = New System.Windows.Forms.GroupBox()
        Me.btnSendEmail = New System.Windows.Forms.Button()
        Me.btnPrintLabels = New System.Windows.Forms.Button()
        Me.grpPrintLetters = New System.Windows.Forms.GroupBox()
        Me.cboLetter = New System.Windows.Forms.ComboBox()
        Me.btnPrintLetter = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.grpStep3 = New System.Windows.Forms.GroupBox()
        Me.btnClearList = New System.Windows.Forms.Button()
        Me.btnAddToList = New System.Windows.Forms.Button()
        Me.grpStep1 = New System.Windows.Forms.GroupBox()
        Me.cmbCriteria = New System.Windows.Forms.ComboBox()
        Me.lblMsg = New System.Windows.Forms.Label()
        Me.grpStep2 = New System.Windows.Forms.GroupBox()
        Me.pnlEventFilter = New System.Windows.Forms.Panel()
        Me.cboMonths = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me._optDate_4 = New System.Windows.Forms.RadioButton()
        Me._optDate_0 = New System.Windows.Forms.RadioButton()
        Me._optDate_1 = New System.Windows.Forms.RadioButton()
        Me.txtEndDate = New System.Windows.Forms.DateTimePicker()
        Me._optDate_2 = New System.Windows.Forms.RadioButton()
        Me.txtStartDate = New System.Windows.Forms.DateTimePicker()
        Me._optDate_3 = New System.Windows.Forms.RadioButton()
        Me.lblForPolicy = New System.Windows.Forms.Label()
        Me.cboType = New System.Windows.Forms.ComboBox()
        Me.lblAnd = New System.Windows.Forms.Label()
        Me.pnlNamePolicyFilter = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lvChecks = New System.Windows.Forms.ListView()
        Me._lvChecks_ColumnHeader_1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me._lvChecks_ColumnHeader_2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me._lvChecks_ColumnHeader_3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me._lvChecks_ColumnHeader_4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me._lvChecks_ColumnHeader_5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me._lvChecks_ColumnHeader_6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.optDate = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.optLabel = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.optOption = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        CType(Me.imgHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgLoad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgvQuery, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgvQuery.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.rgvQuery.SuspendLayout()
        Me.pnlPrintLabels.SuspendLayout()
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame.SuspendLayout()
        Me.pnlMoreOptions.SuspendLayout()
        Me.grpStep4.SuspendLayout()
        Me.grpOtherOptions.SuspendLayout()
        Me.grpPrintLetters.SuspendLayout()
        Me.grpStep3.SuspendLayout()
        Me.grpStep1.SuspendLayout()
        Me.grpStep2.SuspendLayout()
        Me.pnlEventFilter.SuspendLayout()
        Me.pnlNamePolicyFilter.SuspendLayout()
        CType(Me.optDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'imgHelp
        '
        Me.imgHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgHelp.Image = CType(resources.GetObject("imgHelp.Image"), System.Drawing.Image)
        Me.imgHelp.Location = New System.Drawing.Point(57, 406)
        Me.imgHelp.Name = "imgHelp"
        Me.imgHelp.Size = New System.Drawing.Size(16, 16)
        Me.imgHelp.TabIndex = 65
        Me.imgHelp.TabStop = False
        Me.ToolTip1.SetToolTip(Me.imgHelp, "Open Help for Creating Queries")
        '
        'imgLoad
        '
        Me.imgLoad.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgLoad.Image = CType(resources.GetObject("imgLoad.Image"), System.Drawing.Image)
        Me.imgLoad.Location = New System.Drawing.Point(34, 406)
        Me.imgLoad.Name = "imgLoad"
        Me.imgLoad.Size = New System.Drawing.Size(16, 16)
        Me.imgLoad.TabIndex = 66
        Me.imgLoad.TabStop = False
        Me.ToolTip1.SetToolTip(Me.imgLoad, "Load Query Template")
        '
        'imgSave
        '
        Me.imgSave.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgSave.Image = CType(resources.GetObject("imgSave.Image"), System.Drawing.Image)
        Me.imgSave.Location = New System.Drawing.Point(10, 406)
        Me.imgSave.Name = "imgSave"
        Me.imgSave.Size = New System.Drawing.Size(16, 16)
        Me.imgSave.TabIndex = 67
        Me.imgSave.TabStop = False
        Me.ToolTip1.SetToolTip(Me.imgSave, "Save Template Query")
        '
        'txtPolicy
        '
        Me.txtPolicy.AcceptsReturn = True
        Me.txtPolicy.BackColor = System.Drawing.Color.White
        Me.txtPolicy.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPolicy.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPolicy.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPolicy.Location = New System.Drawing.Point(98, 39)
        Me.txtPolicy.MaxLength = 0
        Me.txtPolicy.Name = "txtPolicy"
        Me.txtPolicy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPolicy.Size = New System.Drawing.Size(169, 20)
        Me.txtPolicy.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.txtPolicy, "Enter ANY part of the policy number to search")
        '
        'txtFName
        '
        Me.txtFName.AcceptsReturn = True
        Me.txtFName.BackColor = System.Drawing.Color.White
        Me.txtFName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFName.Location = New System.Drawing.Point(98, 14)
        Me.txtFName.MaxLength = 0
        Me.txtFName.Name = "txtFName"
        Me.txtFName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFName.Size = New System.Drawing.Size(169, 20)
        Me.txtFName.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.txtFName, "Enter ANY part of the policy holder's name to search")
        '
        '_optDate_5
        '
        Me._optDate_5.AutoSize = True
        Me._optDate_5.BackColor = System.Drawing.Color.White
        Me._optDate_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._optDate_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optDate_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optDate.SetIndex(Me._optDate_5, CType(5, Short))
        Me._optDate_5.Location = New System.Drawing.Point(153, 55)
        Me._optDate_5.Name = "_optDate_5"
        Me._optDate_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optDate_5.Size = New System.Drawing.Size(138, 18)
        Me._optDate_5.TabIndex = 5
        Me._optDate_5.TabStop = True
        Me._optDate_5.Text = "Insured's month of birth"
        Me._optDate_5.UseVisualStyleBackColor = False
        '
        'rgvQuery
        '
        Me.rgvQuery.BackColor = System.Drawing.Color.White
        Me.rgvQuery.Controls.Add(Me.cboField)
        Me.rgvQuery.Controls.Add(Me.txtEdit)
        Me.rgvQuery.Controls.Add(Me.cboEdit)
        Me.rgvQuery.Cursor = System.Windows.Forms.Cursors.Default
        Me.rgvQuery.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.rgvQuery.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rgvQuery.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rgvQuery.Location = New System.Drawing.Point(4, 20)
        '
        'rgvQuery.MasterGridViewTemplate
        '
        Me.rgvQuery.MasterGridViewTemplate.AddNewRowPosition = Telerik.WinControls.UI.PinnedRowPosition.Bottom
        Me.rgvQuery.MasterGridViewTemplate.AllowColumnChooser = False
        Me.rgvQuery.MasterGridViewTemplate.AllowColumnReorder = False
        Me.rgvQuery.MasterGridViewTemplate.AllowDragToGroup = False
        GridViewComboBoxColumn1.DisplayMember = Nothing
        GridViewComboBoxColumn1.FieldAlias = "column1"
        GridViewComboBoxColumn1.HeaderText = "And/Or"
        GridViewComboBoxColumn1.UniqueName = "AndOr"
        GridViewComboBoxColumn1.ValueMember = Nothing
        GridViewComboBoxColumn1.Width = 59
        GridViewComboBoxColumn2.DisplayMember = Nothing
        GridViewComboBoxColumn2.FieldAlias = "column1"
        GridViewComboBoxColumn2.HeaderText = "Query based on"
        GridViewComboBoxColumn2.UniqueName = "Query"
        GridViewComboBoxColumn2.ValueMember = Nothing
        GridViewComboBoxColumn2.Width = 188
        GridViewComboBoxColumn3.DisplayMember = Nothing
        GridViewComboBoxColumn3.FieldAlias = "column3"
        GridViewComboBoxColumn3.HeaderText = "Format"
        GridViewComboBoxColumn3.UniqueName = "Format"
        GridViewComboBoxColumn3.ValueMember = Nothing
        GridViewComboBoxColumn3.Width = 86
        GridViewComboBoxColumn4.DisplayMember = Nothing
        GridViewComboBoxColumn4.FieldAlias = "column4"
        GridViewComboBoxColumn4.HeaderText = "Type"
        GridViewComboBoxColumn4.UniqueName = "Type"
        GridViewComboBoxColumn4.ValueMember = Nothing
        GridViewComboBoxColumn4.Width = 117
        GridViewTextBoxColumn1.FieldAlias = "column5"
        GridViewTextBoxColumn1.HeaderText = "Value"
        GridViewTextBoxColumn1.UniqueName = "Value"
        GridViewTextBoxColumn1.Width = 154
        GridViewCommandColumn1.FieldAlias = "column6"
        GridViewCommandColumn1.HeaderText = "Delete"
        GridViewCommandColumn1.UniqueName = "Delete"
        GridViewCommandColumn1.Width = 57
        Me.rgvQuery.MasterGridViewTemplate.Columns.Add(GridViewComboBoxColumn1)
        Me.rgvQuery.MasterGridViewTemplate.Columns.Add(GridViewComboBoxColumn2)
        Me.rgvQuery.MasterGridViewTemplate.Columns.Add(GridViewComboBoxColumn3)
        Me.rgvQuery.MasterGridViewTemplate.Columns.Add(GridViewComboBoxColumn4)
        Me.rgvQuery.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn1)
        Me.rgvQuery.MasterGridViewTemplate.Columns.Add(GridViewCommandColumn1)
        Me.rgvQuery.MasterGridViewTemplate.EnableGrouping = False
        Me.rgvQuery.MasterGridViewTemplate.EnableSorting = False
        Me.rgvQuery.MasterGridViewTemplate.ShowRowHeaderColumn = False
        GridSortField1.FieldAlias = "And/Or"
        GridSortField1.FieldName = "And/Or"
        GridSortField1.SortOrder = Telerik.WinControls.UI.RadSortOrder.None
        GridSortField2.FieldAlias = "Delete"
        GridSortField2.FieldName = "Delete"
        GridSortField2.SortOrder = Telerik.WinControls.UI.RadSortOrder.None
        Me.rgvQuery.MasterGridViewTemplate.SortExpressions.Add(GridSortField1)
        Me.rgvQuery.MasterGridViewTemplate.SortExpressions.Add(GridSortField2)
        Me.rgvQuery.Name = "rgvQuery"
        Me.rgvQuery.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rgvQuery.Size = New System.Drawing.Size(692, 380)
        Me.rgvQuery.TabIndex = 0
        Me.rgvQuery.Text = "radGridViewPreview"
        '
        'cboField
        '
        Me.cboField.BackColor = System.Drawing.SystemColors.Window
        Me.cboField.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboField.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboField.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboField.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboField.Location = New System.Drawing.Point(84, 206)
        Me.cboField.Name = "cboField"
        Me.cboField.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboField.Size = New System.Drawing.Size(100, 22)
        Me.cboField.TabIndex = 64
        Me.cboField.Visible = False
        '
        'txtEdit
        '
        Me.txtEdit.AcceptsReturn = True
        Me.txtEdit.BackColor = System.Drawing.SystemColors.Window
        Me.txtEdit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEdit.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEdit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEdit.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEdit.Location = New System.Drawing.Point(84, 153)
        Me.txtEdit.MaxLength = 0
        Me.txtEdit.Name = "txtEdit"
        Me.txtEdit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEdit.Size = New System.Drawing.Size(105, 13)
        Me.txtEdit.TabIndex = 63
        Me.txtEdit.Text = "Edit Box"
        Me.txtEdit.Visible = False
        '
        'cboEdit
        '
        Me.cboEdit.BackColor = System.Drawing.SystemColors.Window
        Me.cboEdit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboEdit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEdit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboEdit.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboEdit.Location = New System.Drawing.Point(84, 176)
        Me.cboEdit.Name = "cboEdit"
        Me.cboEdit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboEdit.Size = New System.Drawing.Size(100, 22)
        Me.cboEdit.TabIndex = 62
        Me.cboEdit.Visible = False
        '
        'pnlPrintLabels
        '
        Me.pnlPrintLabels.Controls.Add(Me.Line2)
        Me.pnlPrintLabels.Controls.Add(Me.btnPrintPrintLabels)
        Me.pnlPrintLabels.Controls.Add(Me.btnCancelPrintLabels)
        Me.pnlPrintLabels.Controls.Add(Me.Picture2)
        Me.pnlPrintLabels.Controls.Add(Me.Picture1)
        Me.pnlPrintLabels.Controls.Add(Me.Label12)
        Me.pnlPrintLabels.Controls.Add(Me.Picture4)
        Me.pnlPrintLabels.Controls.Add(Me.Label15)
        Me.pnlPrintLabels.Controls.Add(Me.Picture3)
        Me.pnlPrintLabels.Controls.Add(Me.Label17)
        Me.pnlPrintLabels.Controls.Add(Me.Label16)
        Me.pnlPrintLabels.Controls.Add(Me._optLabel_0)
        Me.pnlPrintLabels.Controls.Add(Me.txtnCol)
        Me.pnlPrintLabels.Controls.Add(Me.box)
        Me.pnlPrintLabels.Controls.Add(Me._optLabel_1)
        Me.pnlPrintLabels.Controls.Add(Me.Label14)
        Me.pnlPrintLabels.Controls.Add(Me._optLabel_2)
        Me.pnlPrintLabels.Controls.Add(Me.txtnRow)
        Me.pnlPrintLabels.Controls.Add(Me.Label13)
        Me.pnlPrintLabels.Controls.Add(Me.txtHeight)
        Me.pnlPrintLabels.Controls.Add(Me.Label11)
        Me.pnlPrintLabels.Controls.Add(Me.txtWidth)
        Me.pnlPrintLabels.Controls.Add(Me.Label18)
        Me.pnlPrintLabels.Controls.Add(Me.Label10)
        Me.pnlPrintLabels.Location = New System.Drawing.Point(192, 172)
        Me.pnlPrintLabels.Name = "pnlPrintLabels"
        Me.pnlPrintLabels.Size = New System.Drawing.Size(416, 263)
        Me.pnlPrintLabels.TabIndex = 82
        Me.pnlPrintLabels.Visible = False
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line2.Location = New System.Drawing.Point(-3, 234)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(442, 1)
        Me.Line2.TabIndex = 28
        '
        'btnPrintPrintLabels
        '
        Me.btnPrintPrintLabels.Location = New System.Drawing.Point(338, 238)
        Me.btnPrintPrintLabels.Name = "btnPrintPrintLabels"
        Me.btnPrintPrintLabels.Size = New System.Drawing.Size(75, 23)
        Me.btnPrintPrintLabels.TabIndex = 8
        Me.btnPrintPrintLabels.Text = "Print"
        Me.btnPrintPrintLabels.UseVisualStyleBackColor = True
        '
        'btnCancelPrintLabels
        '
        Me.btnCancelPrintLabels.Location = New System.Drawing.Point(257, 238)
        Me.btnCancelPrintLabels.Name = "btnCancelPrintLabels"
        Me.btnCancelPrintLabels.Size = New System.Drawing.Size(75, 23)
        Me.btnCancelPrintLabels.TabIndex = 7
        Me.btnCancelPrintLabels.Text = "Cancel"
        Me.btnCancelPrintLabels.UseVisualStyleBackColor = True
        '
        'Picture2
        '
        Me.Picture2.BackColor = System.Drawing.SystemColors.Window
        Me.Picture2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture2.Image = CType(resources.GetObject("Picture2.Image"), System.Drawing.Image)
        Me.Picture2.Location = New System.Drawing.Point(275, 73)
        Me.Picture2.Name = "Picture2"
        Me.Picture2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture2.Size = New System.Drawing.Size(99, 123)
        Me.Picture2.TabIndex = 27
        Me.Picture2.TabStop = False
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.SystemColors.Window
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture1.Image = CType(resources.GetObject("Picture1.Image"), System.Drawing.Image)
        Me.Picture1.Location = New System.Drawing.Point(275, 70)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(100, 124)
        Me.Picture1.TabIndex = 26
        Me.Picture1.TabStop = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Black
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(3, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(413, 23)
        Me.Label12.TabIndex = 35
        Me.Label12.Text = " Print Labels"
        '
        'Picture4
        '
        Me.Picture4.BackColor = System.Drawing.SystemColors.Window
        Me.Picture4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture4.Image = CType(resources.GetObject("Picture4.Image"), System.Drawing.Image)
        Me.Picture4.Location = New System.Drawing.Point(275, 70)
        Me.Picture4.Name = "Picture4"
        Me.Picture4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture4.Size = New System.Drawing.Size(100, 124)
        Me.Picture4.TabIndex = 25
        Me.Picture4.TabStop = False
        Me.Picture4.Visible = False
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(11, 32)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(265, 17)
        Me.Label15.TabIndex = 38
        Me.Label15.Text = "Please specify the following Dimensions:"
        '
        'Picture3
        '
        Me.Picture3.BackColor = System.Drawing.SystemColors.Window
        Me.Picture3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture3.Image = CType(resources.GetObject("Picture3.Image"), System.Drawing.Image)
        Me.Picture3.Location = New System.Drawing.Point(275, 69)
        Me.Picture3.Name = "Picture3"
        Me.Picture3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture3.Size = New System.Drawing.Size(100, 124)
        Me.Picture3.TabIndex = 24
        Me.Picture3.TabStop = False
        Me.Picture3.Visible = False
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(205, 124)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(32, 17)
        Me.Label17.TabIndex = 29
        Me.Label17.Text = "Inch"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(205, 100)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(33, 17)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "Inch"
        '
        '_optLabel_0
        '
        Me._optLabel_0.AutoSize = True
        Me._optLabel_0.BackColor = System.Drawing.Color.White
        Me._optLabel_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._optLabel_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optLabel_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optLabel.SetIndex(Me._optLabel_0, CType(0, Short))
        Me._optLabel_0.Location = New System.Drawing.Point(19, 174)
        Me._optLabel_0.Name = "_optLabel_0"
        Me._optLabel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optLabel_0.Size = New System.Drawing.Size(133, 18)
        Me._optLabel_0.TabIndex = 4
        Me._optLabel_0.TabStop = True
        Me._optLabel_0.Text = "Standard Mailing Label"
        Me._optLabel_0.UseVisualStyleBackColor = False
        '
        'txtnCol
        '
        Me.txtnCol.AcceptsReturn = True
        Me.txtnCol.BackColor = System.Drawing.SystemColors.Window
        Me.txtnCol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtnCol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtnCol.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnCol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtnCol.Location = New System.Drawing.Point(142, 53)
        Me.txtnCol.MaxLength = 0
        Me.txtnCol.Name = "txtnCol"
        Me.txtnCol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtnCol.Size = New System.Drawing.Size(62, 20)
        Me.txtnCol.TabIndex = 0
        '
        'box
        '
        Me.box.BackColor = System.Drawing.Color.Transparent
        Me.box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.box.Location = New System.Drawing.Point(273, 68)
        Me.box.Name = "box"
        Me.box.Size = New System.Drawing.Size(103, 127)
        Me.box.TabIndex = 39
        '
        '_optLabel_1
        '
        Me._optLabel_1.AutoSize = True
        Me._optLabel_1.BackColor = System.Drawing.Color.White
        Me._optLabel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optLabel_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optLabel_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optLabel.SetIndex(Me._optLabel_1, CType(1, Short))
        Me._optLabel_1.Location = New System.Drawing.Point(19, 194)
        Me._optLabel_1.Name = "_optLabel_1"
        Me._optLabel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optLabel_1.Size = New System.Drawing.Size(125, 18)
        Me._optLabel_1.TabIndex = 5
        Me._optLabel_1.TabStop = True
        Me._optLabel_1.Text = "Standard Filing Label"
        Me._optLabel_1.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(9, 123)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(127, 17)
        Me.Label14.TabIndex = 31
        Me.Label14.Text = "Width of Each Label:"
        '
        '_optLabel_2
        '
        Me._optLabel_2.AutoSize = True
        Me._optLabel_2.BackColor = System.Drawing.Color.White
        Me._optLabel_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optLabel_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optLabel_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optLabel.SetIndex(Me._optLabel_2, CType(2, Short))
        Me._optLabel_2.Location = New System.Drawing.Point(19, 213)
        Me._optLabel_2.Name = "_optLabel_2"
        Me._optLabel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optLabel_2.Size = New System.Drawing.Size(61, 18)
        Me._optLabel_2.TabIndex = 6
        Me._optLabel_2.TabStop = True
        Me._optLabel_2.Text = "Custom"
        Me._optLabel_2.UseVisualStyleBackColor = False
        Me._optLabel_2.Visible = False
        '
        'txtnRow
        '
        Me.txtnRow.AcceptsReturn = True
        Me.txtnRow.BackColor = System.Drawing.SystemColors.Window
        Me.txtnRow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtnRow.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtnRow.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnRow.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtnRow.Location = New System.Drawing.Point(142, 75)
        Me.txtnRow.MaxLength = 0
        Me.txtnRow.Name = "txtnRow"
        Me.txtnRow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtnRow.Size = New System.Drawing.Size(62, 20)
        Me.txtnRow.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(10, 99)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(127, 17)
        Me.Label13.TabIndex = 32
        Me.Label13.Text = "Height of Each Label:"
        '
        'txtHeight
        '
        Me.txtHeight.AcceptsReturn = True
        Me.txtHeight.BackColor = System.Drawing.SystemColors.Window
        Me.txtHeight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHeight.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHeight.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHeight.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHeight.Location = New System.Drawing.Point(142, 98)
        Me.txtHeight.MaxLength = 0
        Me.txtHeight.Name = "txtHeight"
        Me.txtHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHeight.Size = New System.Drawing.Size(62, 20)
        Me.txtHeight.TabIndex = 2
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(10, 54)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(127, 17)
        Me.Label11.TabIndex = 33
        Me.Label11.Text = "Number of Columns:"
        '
        'txtWidth
        '
        Me.txtWidth.AcceptsReturn = True
        Me.txtWidth.BackColor = System.Drawing.SystemColors.Window
        Me.txtWidth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWidth.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWidth.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWidth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWidth.Location = New System.Drawing.Point(142, 122)
        Me.txtWidth.MaxLength = 0
        Me.txtWidth.Name = "txtWidth"
        Me.txtWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWidth.Size = New System.Drawing.Size(62, 20)
        Me.txtWidth.TabIndex = 3
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(18, 154)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(191, 17)
        Me.Label18.TabIndex = 28
        Me.Label18.Text = "Choose Auto Dimensions"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(13, 68)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(127, 17)
        Me.Label10.TabIndex = 34
        Me.Label10.Text = "Number of Rows:"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(-1, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(703, 17)
        Me.Label20.TabIndex = 59
        Me.Label20.Text = " More Selection Options / Design a Query"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Frame
        '
        Me.Frame.AutoSize = True
        Me.Frame.BackColor = System.Drawing.Color.White
        Me.Frame.Controls.Add(Me.CheckBox1)
        Me.Frame.Controls.Add(Me.pnlPrintLabels)
        Me.Frame.Controls.Add(Me.pnlMoreOptions)
        Me.Frame.Controls.Add(Me.grpStep4)
        Me.Frame.Controls.Add(Me.btnClose)
        Me.Frame.Controls.Add(Me.grpStep3)
        Me.Frame.Controls.Add(Me.grpStep1)
        Me.Frame.Controls.Add(Me.lblMsg)
        Me.Frame.Controls.Add(Me.grpStep2)
        Me.Frame.Controls.Add(Me.lvChecks)
        Me.Frame.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Frame.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame.Location = New System.Drawing.Point(0, 0)
        Me.Frame.Name = "Frame"
        Me.Frame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame.Size = New System.Drawing.Size(734, 523)
        Me.Frame.TabIndex = 0
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(10, 181)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(70, 18)
        Me.CheckBox1.TabIndex = 84
        Me.CheckBox1.Text = "Select All"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'pnlMoreOptions
        '
        Me.pnlMoreOptions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMoreOptions.Controls.Add(Me.rgvQuery)
        Me.pnlMoreOptions.Controls.Add(Me.btnMoreOptSelect)
        Me.pnlMoreOptions.Controls.Add(Me.btnCancelOptions)
        Me.pnlMoreOptions.Controls.Add(Me.imgHelp)
        Me.pnlMoreOptions.Controls.Add(Me.imgLoad)
        Me.pnlMoreOptions.Controls.Add(Me.imgSave)
        Me.pnlMoreOptions.Controls.Add(Me.Label20)
        Me.pnlMoreOptions.Location = New System.Drawing.Point(711, 228)
        Me.pnlMoreOptions.Name = "pnlMoreOptions"
        Me.pnlMoreOptions.Size = New System.Drawing.Size(702, 435)
        Me.pnlMoreOptions.TabIndex = 0
        '
        'btnMoreOptSelect
        '
        Me.btnMoreOptSelect.Location = New System.Drawing.Point(540, 406)
        Me.btnMoreOptSelect.Name = "btnMoreOptSelect"
        Me.btnMoreOptSelect.Size = New System.Drawing.Size(75, 23)
        Me.btnMoreOptSelect.TabIndex = 4
        Me.btnMoreOptSelect.Text = "Select"
        Me.btnMoreOptSelect.UseVisualStyleBackColor = True
        '
        'btnCancelOptions
        '
        Me.btnCancelOptions.Location = New System.Drawing.Point(621, 406)
        Me.btnCancelOptions.Name = "btnCancelOptions"
        Me.btnCancelOptions.Size = New System.Drawing.Size(75, 23)
        Me.btnCancelOptions.TabIndex = 3
        Me.btnCancelOptions.Text = "Cancel"
        Me.btnCancelOptions.UseVisualStyleBackColor = True
        '
        'grpStep4
        '
        Me.grpStep4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpStep4.Controls.Add(Me.grpOtherOptions)
        Me.grpStep4.Controls.Add(Me.grpPrintLetters)
        Me.grpStep4.Location = New System.Drawing.Point(6, 397)
        Me.grpStep4.Name = "grpStep4"
        Me.grpStep4.Size = New System.Drawing.Size(715, 93)
        Me.grpStep4.TabIndex = 4
        Me.grpStep4.TabStop = False
        Me.grpStep4.Text = "Step 4: Prepare Correspondence"
        '
        'grpOtherOptions
        '
        Me.grpOtherOptions.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpOtherOptions.Controls.Add(Me.btnSendEmail)
        Me.grpOtherOptions.Controls.Add(Me.btnPrintLabels)
        Me.grpOtherOptions.Location = New System.Drawing.Point(441, 9)
        Me.grpOtherOptions.Name = "grpOtherOptions"
        Me.grpOtherOptions.Size = New System.Drawing.Size(268, 78)
        Me.grpOtherOptions.TabIndex = 1
        Me.grpOtherOptions.TabStop = False
        Me.grpOtherOptions.Text = "Other Options"
        '
        'btnSendEmail
        '
        Me.btnSendEmail.AutoSize = True
        Me.btnSendEmail.Enabled = False
        Me.btnSendEmail.Location = New System.Drawing.Point(6, 44)
        Me.btnSendEmail.Name = "btnSendEmail"
        Me.btnSendEmail.Size = New System.Drawing.Size(243, 24)
        Me.btnSendEmail.TabIndex = 0
        Me.btnSendEmail.Text = "Send Emails to Selected Clients"
        Me.btnSendEmail.UseVisualStyleBackColor = True
        Me.btnSendEmail.Visible = False
        '
        'btnPrintLabels
        '
        Me.btnPrintLabels.AutoSize = True
        Me.btnPrintLabels.Location = New System.Drawing.Point(6, 14)
        Me.btnPrintLabels.Name = "btnPrintLabels"
        Me.btnPrintLabels.Size = New System.Drawing.Size(243, 24)
        Me.btnPrintLabels.TabIndex = 1
        Me.btnPrintLabels.Text = "Print Mailing Labels"
        Me.btnPrintLabels.UseVisualStyleBackColor = True
        '
        'grpPrintLetters
        '
        Me.grpPrintLetters.Controls.Add(Me.cboLetter)
        Me.grpPrintLetters.Controls.Add(Me.btnPrintLetter)
        Me.grpPrintLetters.Location = New System.Drawing.Point(6, 11)
        Me.grpPrintLetters.Name = "grpPrintLetters"
        Me.grpPrintLetters.Size = New System.Drawing.Size(268, 78)
        Me.grpPrintLetters.TabIndex = 0
        Me.grpPrintLetters.TabStop = False
        Me.grpPrintLetters.Text = "Print Letters"
        '
        'cboLetter
        '
        Me.cboLetter.BackColor = System.Drawing.SystemColors.Window
        Me.cboLetter.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboLetter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLetter.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLetter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboLetter.Location = New System.Drawing.Point(13, 14)
        Me.cboLetter.Name = "cboLetter"
        Me.cboLetter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboLetter.Size = New System.Drawing.Size(243, 22)
        Me.cboLetter.TabIndex = 0
        '
        'btnPrintLetter
        '
        Me.btnPrintLetter.AutoSize = True
        Me.btnPrintLetter.Location = New System.Drawing.Point(13, 41)
        Me.btnPrintLetter.Name = "btnPrintLetter"
        Me.btnPrintLetter.Size = New System.Drawing.Size(243, 24)
        Me.btnPrintLetter.TabIndex = 1
        Me.btnPrintLetter.Text = "Print Letter for Selected Clients"
        Me.btnPrintLetter.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(647, 497)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 5
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'grpStep3
        '
        Me.grpStep3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpStep3.Controls.Add(Me.btnClearList)
        Me.grpStep3.Controls.Add(Me.btnAddToList)
        Me.grpStep3.Location = New System.Drawing.Point(573, 10)
        Me.grpStep3.Name = "grpStep3"
        Me.grpStep3.Size = New System.Drawing.Size(149, 166)
        Me.grpStep3.TabIndex = 2
        Me.grpStep3.TabStop = False
        Me.grpStep3.Text = "Step 3: Retrieve Data"
        '
        'btnClearList
        '
        Me.btnClearList.Location = New System.Drawing.Point(37, 92)
        Me.btnClearList.Name = "btnClearList"
        Me.btnClearList.Size = New System.Drawing.Size(75, 23)
        Me.btnClearList.TabIndex = 1
        Me.btnClearList.Text = "Clear List"
        Me.btnClearList.UseVisualStyleBackColor = True
        '
        'btnAddToList
        '
        Me.btnAddToList.AutoSize = True
        Me.btnAddToList.Location = New System.Drawing.Point(37, 52)
        Me.btnAddToList.Name = "btnAddToList"
        Me.btnAddToList.Size = New System.Drawing.Size(75, 24)
        Me.btnAddToList.TabIndex = 0
        Me.btnAddToList.Text = "Add to List"
        Me.btnAddToList.UseVisualStyleBackColor = True
        '
        'grpStep1
        '
        Me.grpStep1.Controls.Add(Me.cmbCriteria)
        Me.grpStep1.Location = New System.Drawing.Point(9, 10)
        Me.grpStep1.Name = "grpStep1"
        Me.grpStep1.Size = New System.Drawing.Size(200, 166)
        Me.grpStep1.TabIndex = 0
        Me.grpStep1.TabStop = False
        Me.grpStep1.Text = "Step 1: Choose Filter Type"
        '
        'cmbCriteria
        '
        Me.cmbCriteria.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCriteria.FormattingEnabled = True
        Me.cmbCriteria.Location = New System.Drawing.Point(10, 72)
        Me.cmbCriteria.Name = "cmbCriteria"
        Me.cmbCriteria.Size = New System.Drawing.Size(180, 22)
        Me.cmbCriteria.TabIndex = 0
        '
        'lblMsg
        '
        Me.lblMsg.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblMsg.BackColor = System.Drawing.Color.White
        Me.lblMsg.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMsg.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMsg.Location = New System.Drawing.Point(23, 501)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMsg.Size = New System.Drawing.Size(533, 17)
        Me.lblMsg.TabIndex = 48
        Me.lblMsg.Text = "Message"
        '
        'grpStep2
        '
        Me.grpStep2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpStep2.Controls.Add(Me.pnlEventFilter)
        Me.grpStep2.Controls.Add(Me.pnlNamePolicyFilter)
        Me.grpStep2.Location = New System.Drawing.Point(215, 10)
        Me.grpStep2.Name = "grpStep2"
        Me.grpStep2.Size = New System.Drawing.Size(352, 166)
        Me.grpStep2.TabIndex = 1
        Me.grpStep2.TabStop = False
        Me.grpStep2.Text = "Step 2: Choose Filter Details"
        '
        'pnlEventFilter
        '
        Me.pnlEventFilter.Controls.Add(Me.cboMonths)
        Me.pnlEventFilter.Controls.Add(Me.Label9)
        Me.pnlEventFilter.Controls.Add(Me._optDate_5)
        Me.pnlEventFilter.Controls.Add(Me._optDate_4)
        Me.pnlEventFilter.Controls.Add(Me._optDate_0)
        Me.pnlEventFilter.Controls.Add(Me._optDate_1)
        Me.pnlEventFilter.Controls.Add(Me.txtEndDate)
        Me.pnlEventFilter.Controls.Add(Me._optDate_2)
        Me.pnlEventFilter.Controls.Add(Me.txtStartDate)
        Me.pnlEventFilter.Controls.Add(Me._optDate_3)
        Me.pnlEventFilter.Controls.Add(Me.lblForPolicy)
        Me.pnlEventFilter.Controls.Add(Me.cboType)
        Me.pnlEventFilter.Controls.Add(Me.lblAnd)
        Me.pnlEventFilter.Location = New System.Drawing.Point(16, 17)
        Me.pnlEventFilter.Name = "pnlEventFilter"
        Me.pnlEventFilter.Size = New System.Drawing.Size(309, 139)
        Me.pnlEventFilter.TabIndex = 0
        '
        'cboMonths
        '
        Me.cboMonths.BackColor = System.Drawing.SystemColors.Window
        Me.cboMonths.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboMonths.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMonths.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboMonths.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboMonths.Items.AddRange(New Object() {"January", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December"})
        Me.cboMonths.Location = New System.Drawing.Point(9, 80)
        Me.cboMonths.Name = "cboMonths"
        Me.cboMonths.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboMonths.Size = New System.Drawing.Size(144, 22)
        Me.cboMonths.TabIndex = 8
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(9, 2)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(238, 17)
        Me.Label9.TabIndex = 46
        Me.Label9.Text = "Records in the Selection will be based on:"
        '
        '_optDate_4
        '
        Me._optDate_4.AutoSize = True
        Me._optDate_4.BackColor = System.Drawing.Color.White
        Me._optDate_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._optDate_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optDate_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optDate.SetIndex(Me._optDate_4, CType(4, Short))
        Me._optDate_4.Location = New System.Drawing.Point(9, 55)
        Me._optDate_4.Name = "_optDate_4"
        Me._optDate_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optDate_4.Size = New System.Drawing.Size(108, 18)
        Me._optDate_4.TabIndex = 2
        Me._optDate_4.TabStop = True
        Me._optDate_4.Text = "Date Quote given"
        Me._optDate_4.UseVisualStyleBackColor = False
        '
        '_optDate_0
        '
        Me._optDate_0.BackColor = System.Drawing.Color.White
        Me._optDate_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._optDate_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optDate_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optDate.SetIndex(Me._optDate_0, CType(0, Short))
        Me._optDate_0.Location = New System.Drawing.Point(9, 20)
        Me._optDate_0.Name = "_optDate_0"
        Me._optDate_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optDate_0.Size = New System.Drawing.Size(134, 16)
        Me._optDate_0.TabIndex = 0
        Me._optDate_0.TabStop = True
        Me._optDate_0.Text = "Policy Effective Date"
        Me._optDate_0.UseVisualStyleBackColor = False
        '
        '_optDate_1
        '
        Me._optDate_1.BackColor = System.Drawing.Color.White
        Me._optDate_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optDate_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optDate_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optDate.SetIndex(Me._optDate_1, CType(1, Short))
        Me._optDate_1.Location = New System.Drawing.Point(9, 37)
        Me._optDate_1.Name = "_optDate_1"
        Me._optDate_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optDate_1.Size = New System.Drawing.Size(131, 16)
        Me._optDate_1.TabIndex = 1
        Me._optDate_1.TabStop = True
        Me._optDate_1.Text = "Policy Expiration Date"
        Me._optDate_1.UseVisualStyleBackColor = False
        '
        'txtEndDate
        '
        Me.txtEndDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtEndDate.Location = New System.Drawing.Point(153, 81)
        Me.txtEndDate.Name = "txtEndDate"
        Me.txtEndDate.Size = New System.Drawing.Size(88, 20)
        Me.txtEndDate.TabIndex = 9
        '
        '_optDate_2
        '
        Me._optDate_2.BackColor = System.Drawing.Color.White
        Me._optDate_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optDate_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optDate_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optDate.SetIndex(Me._optDate_2, CType(2, Short))
        Me._optDate_2.Location = New System.Drawing.Point(153, 37)
        Me._optDate_2.Name = "_optDate_2"
        Me._optDate_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optDate_2.Size = New System.Drawing.Size(133, 16)
        Me._optDate_2.TabIndex = 4
        Me._optDate_2.TabStop = True
        Me._optDate_2.Text = "Date policy was sold"
        Me._optDate_2.UseVisualStyleBackColor = False
        '
        'txtStartDate
        '
        Me.txtStartDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtStartDate.Location = New System.Drawing.Point(9, 81)
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.Size = New System.Drawing.Size(88, 20)
        Me.txtStartDate.TabIndex = 7
        '
        '_optDate_3
        '
        Me._optDate_3.AutoSize = True
        Me._optDate_3.BackColor = System.Drawing.Color.White
        Me._optDate_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._optDate_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optDate_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optDate.SetIndex(Me._optDate_3, CType(3, Short))
        Me._optDate_3.Location = New System.Drawing.Point(153, 19)
        Me._optDate_3.Name = "_optDate_3"
        Me._optDate_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optDate_3.Size = New System.Drawing.Size(139, 18)
        Me._optDate_3.TabIndex = 3
        Me._optDate_3.TabStop = True
        Me._optDate_3.Text = "Policy Cancellation Date"
        Me._optDate_3.UseVisualStyleBackColor = False
        '
        'lblForPolicy
        '
        Me.lblForPolicy.AutoSize = True
        Me.lblForPolicy.BackColor = System.Drawing.Color.White
        Me.lblForPolicy.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblForPolicy.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForPolicy.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblForPolicy.Location = New System.Drawing.Point(12, 110)
        Me.lblForPolicy.Name = "lblForPolicy"
        Me.lblForPolicy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblForPolicy.Size = New System.Drawing.Size(83, 14)
        Me.lblForPolicy.TabIndex = 42
        Me.lblForPolicy.Text = "For Policy Type:"
        '
        'cboType
        '
        Me.cboType.BackColor = System.Drawing.SystemColors.Window
        Me.cboType.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboType.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboType.Location = New System.Drawing.Point(101, 106)
        Me.cboType.Name = "cboType"
        Me.cboType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboType.Size = New System.Drawing.Size(181, 22)
        Me.cboType.TabIndex = 10
        '
        'lblAnd
        '
        Me.lblAnd.BackColor = System.Drawing.Color.White
        Me.lblAnd.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAnd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAnd.Location = New System.Drawing.Point(112, 83)
        Me.lblAnd.Name = "lblAnd"
        Me.lblAnd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnd.Size = New System.Drawing.Size(25, 17)
        Me.lblAnd.TabIndex = 49
        Me.lblAnd.Text = "and"
        '
        'pnlNamePolicyFilter
        '
        Me.pnlNamePolicyFilter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlNamePolicyFilter.BackColor = System.Drawing.Color.White
        Me.pnlNamePolicyFilter.Controls.Add(Me.txtPolicy)
        Me.pnlNamePolicyFilter.Controls.Add(Me.txtFName)
        Me.pnlNamePolicyFilter.Controls.Add(Me.Label4)
        Me.pnlNamePolicyFilter.Controls.Add(Me.Label2)
        Me.pnlNamePolicyFilter.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnlNamePolicyFilter.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlNamePolicyFilter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlNamePolicyFilter.Location = New System.Drawing.Point(19, 61)
        Me.pnlNamePolicyFilter.Name = "pnlNamePolicyFilter"
        Me.pnlNamePolicyFilter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pnlNamePolicyFilter.Size = New System.Drawing.Size(320, 68)
        Me.pnlNamePolicyFilter.TabIndex = 0
        Me.pnlNamePolicyFilter.Text = "Frame1"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(2, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(97, 17)
        Me.Label4.TabIndex = 41
        Me.Label4.Text = "Policy Number"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(2, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(97, 17)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "Name"
        '
        'lvChecks
        '
        Me.lvChecks.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvChecks.BackColor = System.Drawing.Color.White
        Me.lvChecks.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvChecks.CheckBoxes = True
        Me.lvChecks.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me._lvChecks_ColumnHeader_1, Me._lvChecks_ColumnHeader_2, Me._lvChecks_ColumnHeader_3, Me._lvChecks_ColumnHeader_4, Me._lvChecks_ColumnHeader_5, Me._lvChecks_ColumnHeader_6})
        Me.lvChecks.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvChecks.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lvChecks.FullRowSelect = True
        Me.lvChecks.GridLines = True
        Me.lvChecks.HideSelection = False
        Me.lvChecks.Location = New System.Drawing.Point(6, 203)
        Me.lvChecks.Name = "lvChecks"
        Me.lvChecks.Size = New System.Drawing.Size(716, 188)
        Me.lvChecks.TabIndex = 3
        Me.lvChecks.UseCompatibleStateImageBehavior = False
        Me.lvChecks.View = System.Windows.Forms.View.Details
        '
        '_lvChecks_ColumnHeader_1
        '
        Me._lvChecks_ColumnHeader_1.Text = "Eff. Date"
        Me._lvChecks_ColumnHeader_1.Width = 81
        '
        '_lvChecks_ColumnHeader_2
        '
        Me._lvChecks_ColumnHeader_2.Text = "Client/Business Name"
        Me._lvChecks_ColumnHeader_2.Width = 131
        '
        '_lvChecks_ColumnHeader_3
        '
        Me._lvChecks_ColumnHeader_3.Text = "Co. Name"
        Me._lvChecks_ColumnHeader_3.Width = 105
        '
        '_lvChecks_ColumnHeader_4
        '
        Me._lvChecks_ColumnHeader_4.Text = "Policy #"
        Me._lvChecks_ColumnHeader_4.Width = 90
        '
        '_lvChecks_ColumnHeader_5
        '
        Me._lvChecks_ColumnHeader_5.Text = "Address"
        Me._lvChecks_ColumnHeader_5.Width = 178
        '
        '_lvChecks_ColumnHeader_6
        '
        Me._lvChecks_ColumnHeader_6.Text = "Status"
        Me._lvChecks_ColumnHeader_6.Width = 100
        '
        'frmSelClients
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(734, 523)
        Me.Controls.Add(Me.Frame)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(1, 20)
        Me.Name = "frmSelClients"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Bulk Mailing & Label Printing"
        CType(Me.imgHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgLoad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgvQuery.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgvQuery, System.ComponentModel.ISupportInitialize).EndInit()
        Me.rgvQuery.ResumeLayout(False)
        Me.rgvQuery.PerformLayout()
        Me.pnlPrintLabels.ResumeLayout(False)
        Me.pnlPrintLabels.PerformLayout()
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame.ResumeLayout(False)
        Me.Frame.PerformLayout()
        Me.pnlMoreOptions.ResumeLayout(False)
        Me.pnlMoreOptions.PerformLayout()
        Me.grpStep4.ResumeLayout(False)
        Me.grpOtherOptions.ResumeLayout(False)
        Me.grpOtherOptions.PerformLayout()
        Me.grpPrintLetters.ResumeLayout(False)
        Me.grpPrintLetters.PerformLayout()
        Me.grpStep3.ResumeLayout(False)
        Me.grpStep3.PerformLayout()
        Me.grpStep1.ResumeLayout(False)
        Me.grpStep2.ResumeLayout(False)
        Me.pnlEventFilter.ResumeLayout(False)
        Me.pnlEventFilter.PerformLayout()
        Me.pnlNamePolicyFilter.ResumeLayout(False)
        Me.pnlNamePolicyFilter.PerformLayout()
        CType(Me.optDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optLabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
