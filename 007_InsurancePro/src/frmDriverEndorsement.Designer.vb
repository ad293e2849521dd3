<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDriverEndorsement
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
        Me.components = New System.ComponentModel.Container()
        Dim GridViewDateTimeColumn3 As Telerik.WinControls.UI.GridViewDateTimeColumn = New Telerik.WinControls.UI.GridViewDateTimeColumn()
        Dim GridViewComboBoxColumn4 As Telerik.WinControls.UI.GridViewComboBoxColumn = New Telerik.WinControls.UI.GridViewComboBoxColumn()
        Dim GridViewTextBoxColumn9 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn10 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn11 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewCheckBoxColumn4 As Telerik.WinControls.UI.GridViewCheckBoxColumn = New Telerik.WinControls.UI.GridViewCheckBoxColumn()
        Dim GridSortField3 As Telerik.WinControls.UI.GridSortField = New Telerik.WinControls.UI.GridSortField()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.MainToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.lnkExpandViolations = New System.Windows.Forms.LinkLabel()
        Me.lblViolations = New System.Windows.Forms.Label()
        Me.pnlEndDrivers = New System.Windows.Forms.Panel()
        Me.pnlDriverList = New System.Windows.Forms.Panel()
        Me.pnlDriverListButtons = New System.Windows.Forms.Panel()
        Me.btnDrvRemove = New System.Windows.Forms.Button()
        Me.btnDrvAdd = New System.Windows.Forms.Button()
        Me.lstDrivers = New System.Windows.Forms.ListBox()
        Me.pnlViolations = New System.Windows.Forms.Panel()
        Me.rgvViolations = New Telerik.WinControls.UI.RadGridView()
        Me.btnDrvAddViolation = New System.Windows.Forms.Button()
        Me.btnDrvRemoveViolation = New System.Windows.Forms.Button()
        Me.cboDrvViolation = New System.Windows.Forms.ComboBox()
        Me.grpDrvSR22 = New System.Windows.Forms.GroupBox()
        Me.lblDrvSR22Reason = New System.Windows.Forms.Label()
        Me.lblDrvSR22CaseNumber = New System.Windows.Forms.Label()
        Me.lblDrvSR22State = New System.Windows.Forms.Label()
        Me.lblDrvSR22Date = New System.Windows.Forms.Label()
        Me.cboDrvSR22Reason = New System.Windows.Forms.ComboBox()
        Me.txtDrvSR22CaseNumber = New System.Windows.Forms.TextBox()
        Me.cboDrvSR22State = New System.Windows.Forms.ComboBox()
        Me.dtpDrvSR22Date = New System.Windows.Forms.DateTimePicker()
        Me.lblDrvInstructions = New System.Windows.Forms.Label()
        Me.pnlDriverEndorsment = New System.Windows.Forms.Panel()
        Me.btnDrLicense = New System.Windows.Forms.Button()
        Me.btnDriverSSN = New System.Windows.Forms.Button()
        Me.chkDrvExcluded = New System.Windows.Forms.CheckBox()
        Me.txtDrvSSN = New System.Windows.Forms.MaskedTextBox()
        Me.cboDrvYearsLicensed = New System.Windows.Forms.ComboBox()
        Me.lblDrvYearsLicensed = New System.Windows.Forms.Label()
        Me.lblDrvStateLicensed = New System.Windows.Forms.Label()
        Me.cboDrvStateLicensed = New System.Windows.Forms.ComboBox()
        Me.txtDrvDriverLicense = New System.Windows.Forms.TextBox()
        Me.lblDrvDriverLicense = New System.Windows.Forms.Label()
        Me.lblDrvSSN = New System.Windows.Forms.Label()
        Me.txtDrvAge = New System.Windows.Forms.TextBox()
        Me.lblDrvAge = New System.Windows.Forms.Label()
        Me.cboDrvRelation = New System.Windows.Forms.ComboBox()
        Me.lblDrvRelation = New System.Windows.Forms.Label()
        Me.cboDrvMarital = New System.Windows.Forms.ComboBox()
        Me.lblDrvMarital = New System.Windows.Forms.Label()
        Me.cboDrvGender = New System.Windows.Forms.ComboBox()
        Me.lblDrvGender = New System.Windows.Forms.Label()
        Me.dtpDrvDateOfBirth = New System.Windows.Forms.DateTimePicker()
        Me.lblDrvDateOfBirth = New System.Windows.Forms.Label()
        Me.txtDrvLastName = New System.Windows.Forms.TextBox()
        Me.lblDrvLastName = New System.Windows.Forms.Label()
        Me.txtDrvFirstName = New System.Windows.Forms.TextBox()
        Me.lblDrvFirstName = New System.Windows.Forms.Label()
        Me.chkDrvSR22 = New System.Windows.Forms.CheckBox()
        Me.pnlEndDrivers.SuspendLayout()
        Me.pnlDriverList.SuspendLayout()
        Me.pnlDriverListButtons.SuspendLayout()
        Me.pnlViolations.SuspendLayout()
        CType(Me.rgvViolations, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgvViolations.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDrvSR22.SuspendLayout()
        Me.pnlDriverEndorsment.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(336, 357)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 28)
        Me.btnOK.TabIndex = 28
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'MainToolTip
        '
        Me.MainToolTip.ShowAlways = True
        '
        'lnkExpandViolations
        '
        Me.lnkExpandViolations.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkExpandViolations.AutoSize = True
        Me.lnkExpandViolations.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lnkExpandViolations.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkExpandViolations.LinkColor = System.Drawing.Color.CornflowerBlue
        Me.lnkExpandViolations.Location = New System.Drawing.Point(515, 2)
        Me.lnkExpandViolations.Name = "lnkExpandViolations"
        Me.lnkExpandViolations.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lnkExpandViolations.Size = New System.Drawing.Size(34, 13)
        Me.lnkExpandViolations.TabIndex = 21
        Me.lnkExpandViolations.TabStop = True
        Me.lnkExpandViolations.Text = "Show"
        Me.lnkExpandViolations.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MainToolTip.SetToolTip(Me.lnkExpandViolations, "Click here to Expand/Collapse the Driver Violations section.")
        '
        'lblViolations
        '
        Me.lblViolations.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblViolations.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblViolations.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblViolations.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblViolations.Location = New System.Drawing.Point(-1, 5)
        Me.lblViolations.Name = "lblViolations"
        Me.lblViolations.Size = New System.Drawing.Size(559, 18)
        Me.lblViolations.TabIndex = 1
        Me.lblViolations.Text = "Driver Violations"
        Me.MainToolTip.SetToolTip(Me.lblViolations, "Click here to Expand/Collapse the Driver Violations section.")
        '
        'pnlEndDrivers
        '
        Me.pnlEndDrivers.Controls.Add(Me.pnlDriverList)
        Me.pnlEndDrivers.Controls.Add(Me.pnlViolations)
        Me.pnlEndDrivers.Controls.Add(Me.grpDrvSR22)
        Me.pnlEndDrivers.Controls.Add(Me.lblDrvInstructions)
        Me.pnlEndDrivers.Controls.Add(Me.pnlDriverEndorsment)
        Me.pnlEndDrivers.Location = New System.Drawing.Point(15, 12)
        Me.pnlEndDrivers.Name = "pnlEndDrivers"
        Me.pnlEndDrivers.Size = New System.Drawing.Size(759, 326)
        Me.pnlEndDrivers.TabIndex = 31
        '
        'pnlDriverList
        '
        Me.pnlDriverList.Controls.Add(Me.pnlDriverListButtons)
        Me.pnlDriverList.Controls.Add(Me.lstDrivers)
        Me.pnlDriverList.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlDriverList.Location = New System.Drawing.Point(0, 0)
        Me.pnlDriverList.Name = "pnlDriverList"
        Me.pnlDriverList.Size = New System.Drawing.Size(181, 326)
        Me.pnlDriverList.TabIndex = 35
        '
        'pnlDriverListButtons
        '
        Me.pnlDriverListButtons.Controls.Add(Me.btnDrvRemove)
        Me.pnlDriverListButtons.Controls.Add(Me.btnDrvAdd)
        Me.pnlDriverListButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlDriverListButtons.Location = New System.Drawing.Point(0, 296)
        Me.pnlDriverListButtons.Name = "pnlDriverListButtons"
        Me.pnlDriverListButtons.Size = New System.Drawing.Size(181, 30)
        Me.pnlDriverListButtons.TabIndex = 3
        '
        'btnDrvRemove
        '
        Me.btnDrvRemove.BackColor = System.Drawing.SystemColors.Control
        Me.btnDrvRemove.Location = New System.Drawing.Point(94, 1)
        Me.btnDrvRemove.Name = "btnDrvRemove"
        Me.btnDrvRemove.Size = New System.Drawing.Size(75, 28)
        Me.btnDrvRemove.TabIndex = 2
        Me.btnDrvRemove.Text = "&Remove"
        Me.btnDrvRemove.UseVisualStyleBackColor = True
        '
        'btnDrvAdd
        '
        Me.btnDrvAdd.BackColor = System.Drawing.SystemColors.Control
        Me.btnDrvAdd.Location = New System.Drawing.Point(11, 1)
        Me.btnDrvAdd.Name = "btnDrvAdd"
        Me.btnDrvAdd.Size = New System.Drawing.Size(75, 28)
        Me.btnDrvAdd.TabIndex = 1
        Me.btnDrvAdd.Text = "&Add"
        Me.btnDrvAdd.UseVisualStyleBackColor = True
        '
        'lstDrivers
        '
        Me.lstDrivers.FormattingEnabled = True
        Me.lstDrivers.Location = New System.Drawing.Point(0, 0)
        Me.lstDrivers.Name = "lstDrivers"
        Me.lstDrivers.Size = New System.Drawing.Size(181, 290)
        Me.lstDrivers.TabIndex = 0
        '
        'pnlViolations
        '
        Me.pnlViolations.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlViolations.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlViolations.Controls.Add(Me.rgvViolations)
        Me.pnlViolations.Controls.Add(Me.lnkExpandViolations)
        Me.pnlViolations.Controls.Add(Me.lblViolations)
        Me.pnlViolations.Controls.Add(Me.btnDrvAddViolation)
        Me.pnlViolations.Controls.Add(Me.btnDrvRemoveViolation)
        Me.pnlViolations.Controls.Add(Me.cboDrvViolation)
        Me.pnlViolations.Location = New System.Drawing.Point(184, 290)
        Me.pnlViolations.Name = "pnlViolations"
        Me.pnlViolations.Size = New System.Drawing.Size(563, 25)
        Me.pnlViolations.TabIndex = 34
        '
        'rgvViolations
        '
        Me.rgvViolations.BackColor = System.Drawing.Color.WhiteSmoke
        Me.rgvViolations.Cursor = System.Windows.Forms.Cursors.Default
        Me.rgvViolations.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.rgvViolations.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rgvViolations.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rgvViolations.Location = New System.Drawing.Point(1, 23)
        '
        'rgvViolations
        '
        Me.rgvViolations.MasterGridViewTemplate.AddNewRowPosition = Telerik.WinControls.UI.PinnedRowPosition.Bottom
        Me.rgvViolations.MasterGridViewTemplate.AllowAddNewRow = False
        Me.rgvViolations.MasterGridViewTemplate.AllowCellContextMenu = False
        Me.rgvViolations.MasterGridViewTemplate.AllowColumnChooser = False
        Me.rgvViolations.MasterGridViewTemplate.AllowColumnHeaderContextMenu = False
        Me.rgvViolations.MasterGridViewTemplate.AllowColumnReorder = False
        Me.rgvViolations.MasterGridViewTemplate.AllowDeleteRow = False
        Me.rgvViolations.MasterGridViewTemplate.AllowDragToGroup = False
        GridViewDateTimeColumn3.AllowGroup = False
        GridViewDateTimeColumn3.DataType = GetType(Date)
        GridViewDateTimeColumn3.FieldAlias = "ViolationDate"
        GridViewDateTimeColumn3.FieldName = "ViolationDate"
        GridViewDateTimeColumn3.FormatString = "{0:d}"
        GridViewDateTimeColumn3.HeaderText = "Date"
        GridViewDateTimeColumn3.UniqueName = "ViolationDate"
        GridViewDateTimeColumn3.VisibleInColumnChooser = False
        GridViewDateTimeColumn3.Width = 85
        GridViewComboBoxColumn4.AllowGroup = False
        GridViewComboBoxColumn4.DisplayMember = Nothing
        GridViewComboBoxColumn4.FieldAlias = "Name"
        GridViewComboBoxColumn4.FieldName = "Name"
        GridViewComboBoxColumn4.HeaderText = "Violation"
        GridViewComboBoxColumn4.UniqueName = "Violation"
        GridViewComboBoxColumn4.ValueMember = Nothing
        GridViewComboBoxColumn4.VisibleInColumnChooser = False
        GridViewComboBoxColumn4.Width = 150
        GridViewTextBoxColumn9.AllowGroup = False
        GridViewTextBoxColumn9.FieldAlias = "Attribute1"
        GridViewTextBoxColumn9.FieldName = "Attribute1"
        GridViewTextBoxColumn9.HeaderText = "Attr 1"
        GridViewTextBoxColumn9.UniqueName = "Attr1"
        GridViewTextBoxColumn9.VisibleInColumnChooser = False
        GridViewTextBoxColumn10.AllowGroup = False
        GridViewTextBoxColumn10.FieldAlias = "Attribute2"
        GridViewTextBoxColumn10.FieldName = "Attribute2"
        GridViewTextBoxColumn10.HeaderText = "Attr 2"
        GridViewTextBoxColumn10.UniqueName = "Attr2"
        GridViewTextBoxColumn10.VisibleInColumnChooser = False
        GridViewTextBoxColumn11.AllowGroup = False
        GridViewTextBoxColumn11.FieldAlias = "Notes"
        GridViewTextBoxColumn11.FieldName = "Notes"
        GridViewTextBoxColumn11.HeaderText = "Notes"
        GridViewTextBoxColumn11.UniqueName = "Notes"
        GridViewTextBoxColumn11.VisibleInColumnChooser = False
        GridViewTextBoxColumn11.Width = 205
        GridViewCheckBoxColumn4.AllowGroup = False
        GridViewCheckBoxColumn4.DataType = GetType(Boolean)
        GridViewCheckBoxColumn4.FieldAlias = "Deleted"
        GridViewCheckBoxColumn4.FieldName = "Deleted"
        GridViewCheckBoxColumn4.HeaderText = "IsDeleted"
        GridViewCheckBoxColumn4.IsVisible = False
        GridViewCheckBoxColumn4.UniqueName = "IsDeleted"
        GridViewCheckBoxColumn4.VisibleInColumnChooser = False
        Me.rgvViolations.MasterGridViewTemplate.Columns.Add(GridViewDateTimeColumn3)
        Me.rgvViolations.MasterGridViewTemplate.Columns.Add(GridViewComboBoxColumn4)
        Me.rgvViolations.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn9)
        Me.rgvViolations.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn10)
        Me.rgvViolations.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn11)
        Me.rgvViolations.MasterGridViewTemplate.Columns.Add(GridViewCheckBoxColumn4)
        Me.rgvViolations.MasterGridViewTemplate.EnableGrouping = False
        Me.rgvViolations.MasterGridViewTemplate.ShowRowHeaderColumn = False
        GridSortField3.FieldAlias = "Violation"
        GridSortField3.FieldName = "Violation"
        Me.rgvViolations.MasterGridViewTemplate.SortExpressions.Add(GridSortField3)
        Me.rgvViolations.Name = "rgvViolations"
        Me.rgvViolations.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rgvViolations.ShowGroupPanel = False
        Me.rgvViolations.Size = New System.Drawing.Size(559, 238)
        Me.rgvViolations.TabIndex = 7
        Me.rgvViolations.Text = "radGridViewPreview"
        '
        'btnDrvAddViolation
        '
        Me.btnDrvAddViolation.BackColor = System.Drawing.SystemColors.Control
        Me.btnDrvAddViolation.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnDrvAddViolation.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDrvAddViolation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDrvAddViolation.Location = New System.Drawing.Point(406, 263)
        Me.btnDrvAddViolation.Name = "btnDrvAddViolation"
        Me.btnDrvAddViolation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnDrvAddViolation.Size = New System.Drawing.Size(74, 23)
        Me.btnDrvAddViolation.TabIndex = 5
        Me.btnDrvAddViolation.Text = "A&dd"
        Me.btnDrvAddViolation.UseVisualStyleBackColor = True
        '
        'btnDrvRemoveViolation
        '
        Me.btnDrvRemoveViolation.BackColor = System.Drawing.SystemColors.Control
        Me.btnDrvRemoveViolation.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnDrvRemoveViolation.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDrvRemoveViolation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDrvRemoveViolation.Location = New System.Drawing.Point(486, 263)
        Me.btnDrvRemoveViolation.Name = "btnDrvRemoveViolation"
        Me.btnDrvRemoveViolation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnDrvRemoveViolation.Size = New System.Drawing.Size(74, 23)
        Me.btnDrvRemoveViolation.TabIndex = 6
        Me.btnDrvRemoveViolation.Text = "Remo&ve"
        Me.btnDrvRemoveViolation.UseVisualStyleBackColor = True
        '
        'cboDrvViolation
        '
        Me.cboDrvViolation.BackColor = System.Drawing.SystemColors.Window
        Me.cboDrvViolation.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboDrvViolation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDrvViolation.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cboDrvViolation.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboDrvViolation.Items.AddRange(New Object() {"Accident, At-Fault", "Accident, Not At-Fault", "Accident, with Pedestrian", "Aggravated Assault with an Auto", "All Other Moving Violations", "All Other Non-Moving Violations", "Allow Unlicensed Driver to Drive", "Altered or Forged VIN", "Avoiding Traffic-Control Device", "Bus/Car Pool/ Hov - Lane Violation", "Careless and Imprudent Driving", "Changing Driver in Moving Vehicle", "Changing Lanes when Unsafe", "Coasting with Gears Disengaged", "Comprehensive Claim", "Consuming Alcohol While Driving", "Conviction of Insurance Fraud", "Criminal Negligence", "Crossing Center Median", "Crossing Divided Highway", "Crossing Yellow Line", "Disobey Police Order", "Display Altered/Counterfeit DL", "Display Another Person's DL", "Disregard No Passing Zone", "Disregard of Safety", "Drive Left of Center", "Drivers View Obstructed", "Driving at Night Without Lights", "Driving on Left Side of Roadway", "Driving on Shoulder", "Driving on Sidewalk or Parkway", "Driving on Wrong Side of Road", "Driving Over Fire Hose", "Driving School Bus While Intoxicated", "Driving Through Safety Zone", "Driving Too Fast for Conditions", "Driving Too Slow for Conditions", "Driving W/O Owners Consent", "Driving While Suspended or Revoked", "Driving With an Expired License", "Driving Without a License or Permit", "Driving Wrong Way on One-Way", "Drv Under Minimum Speed Limit", "DUI Alcohol/Liquor", "DUI Drugs/Opiates", "Duplicate Drivers License", "DWAI", "DWI", "Educational Program Required (ARD)", "Eluding Police/Evading Arrest", "Excessive Acceleration", "Failure of Duty", "Failure to Control Speed", "Failure to Control Vehicle", "Failure to Dim Headlights", "Failure to Display DL", "Failure to Exchange Info After Accident", "Failure to Give Stop or Turn Signal", "Failure to Keep Right", "Failure to Pay Toll", "Failure to Sound Horn", "Failure to Stop for Approaching Train", "Failure to Stop for Railroad Crossing", "Failure to Stop for Red Light", "Failure to Stop for Stop Sign", "Failure to Wear Seat Belt", "Failure to Yield (Pedestrian)", "Failure to Yield Right of Way", "Failure to Yield to Emergency Vehicle", "False License or Registration", "Felony Involving a Motor Vehicle", "Following Improperly", "Following Too Close", "Giving Improper Signal", "Homicide with a Motor Vehicle", "Illegal Pass on Right", "Illegal Transportation of Alcohol", "Impeding Traffic Movement", "Implied Consent/Refuse Breath Test", "Improper Driving", "Improper Entering/Leaving Turnpike", "Improper Merging Into Traffic", "Improper Passing", "Improper Passing of a School Bus", "Improper Start", "Improper Towing or Pushing of Vehicle", "Improper Use of Lane", "Improperly Backing", "Increase Speed While Being Passed", "Leave Vehicle With Engine Running", "Leaving Scene  /  Hit-and-Run", "Light Violations (Head, Tail, etc...)", "Loaned DL to Another Person", "Medical Payments Claim", "Motor Vehicle Inspection Viol.", "Motorcycle Equipment Violation", "Negligent Collision", "Negligent Driving", "No Chauffeurs License", "No Drivers License", "No Liability Insurance in Force", "No Motorcycle Qualification", "Obtaining License by Misrepresenting", "Open Container Violation", "Operating During Life Suspension", "Operating Out of Class", "Operating Where Prohibited", "Operating with Defective Equipment", "Overheight Vehicle", "Overlength Vehicle", "OWI", "Parking on Roadway", "Possession of Controlled Substance", "Prohibited U Turn", "Protective Head Gear Violation", "Racing/Speed Contest", "Reckless Driving", "Speeding", "Speeding in a School Zone", "Squealing or Screeching Tires", "Stealing Auto", "Suspension (Chargeable)", "Turned Across Divided Section", "Turned When Unsafe", "Underinsured Motorist Claim", "Uninsured Motorist Claim", "Unlawful Operation of Vehicle", "Unrestrained Child", "Unsafe Operator", "Unsafe Speed", "Unsafe Start,Park,Stop,Standing", "Vehicle Emissions Suspension", "Vehicular Injury", "Vehicular Manslaughter", "Violating Safety Zone", "Violation of DL Restriction", "Violation of Instruction Permit", "Violation of Liquor Law", "Violation of Promise to Appear", "Wrong Direction Around Traffic Island", "Wrong Direction Divided Street"})
        Me.cboDrvViolation.Location = New System.Drawing.Point(169, 154)
        Me.cboDrvViolation.Name = "cboDrvViolation"
        Me.cboDrvViolation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboDrvViolation.Size = New System.Drawing.Size(155, 22)
        Me.cboDrvViolation.Sorted = True
        Me.cboDrvViolation.TabIndex = 1
        Me.cboDrvViolation.Visible = False
        '
        'grpDrvSR22
        '
        Me.grpDrvSR22.Controls.Add(Me.chkDrvSR22)
        Me.grpDrvSR22.Controls.Add(Me.lblDrvSR22Reason)
        Me.grpDrvSR22.Controls.Add(Me.lblDrvSR22CaseNumber)
        Me.grpDrvSR22.Controls.Add(Me.lblDrvSR22State)
        Me.grpDrvSR22.Controls.Add(Me.lblDrvSR22Date)
        Me.grpDrvSR22.Controls.Add(Me.cboDrvSR22Reason)
        Me.grpDrvSR22.Controls.Add(Me.txtDrvSR22CaseNumber)
        Me.grpDrvSR22.Controls.Add(Me.cboDrvSR22State)
        Me.grpDrvSR22.Controls.Add(Me.dtpDrvSR22Date)
        Me.grpDrvSR22.Enabled = False
        Me.grpDrvSR22.Location = New System.Drawing.Point(586, 63)
        Me.grpDrvSR22.Name = "grpDrvSR22"
        Me.grpDrvSR22.Size = New System.Drawing.Size(162, 209)
        Me.grpDrvSR22.TabIndex = 33
        Me.grpDrvSR22.TabStop = False
        '
        'lblDrvSR22Reason
        '
        Me.lblDrvSR22Reason.AutoSize = True
        Me.lblDrvSR22Reason.Location = New System.Drawing.Point(6, 161)
        Me.lblDrvSR22Reason.Name = "lblDrvSR22Reason"
        Me.lblDrvSR22Reason.Size = New System.Drawing.Size(44, 13)
        Me.lblDrvSR22Reason.TabIndex = 6
        Me.lblDrvSR22Reason.Text = "Reason"
        '
        'lblDrvSR22CaseNumber
        '
        Me.lblDrvSR22CaseNumber.AutoSize = True
        Me.lblDrvSR22CaseNumber.Location = New System.Drawing.Point(6, 118)
        Me.lblDrvSR22CaseNumber.Name = "lblDrvSR22CaseNumber"
        Me.lblDrvSR22CaseNumber.Size = New System.Drawing.Size(71, 13)
        Me.lblDrvSR22CaseNumber.TabIndex = 4
        Me.lblDrvSR22CaseNumber.Text = "Case Number"
        '
        'lblDrvSR22State
        '
        Me.lblDrvSR22State.AutoSize = True
        Me.lblDrvSR22State.Location = New System.Drawing.Point(6, 75)
        Me.lblDrvSR22State.Name = "lblDrvSR22State"
        Me.lblDrvSR22State.Size = New System.Drawing.Size(32, 13)
        Me.lblDrvSR22State.TabIndex = 2
        Me.lblDrvSR22State.Text = "State"
        '
        'lblDrvSR22Date
        '
        Me.lblDrvSR22Date.AutoSize = True
        Me.lblDrvSR22Date.Location = New System.Drawing.Point(6, 32)
        Me.lblDrvSR22Date.Name = "lblDrvSR22Date"
        Me.lblDrvSR22Date.Size = New System.Drawing.Size(30, 13)
        Me.lblDrvSR22Date.TabIndex = 0
        Me.lblDrvSR22Date.Text = "Date"
        '
        'cboDrvSR22Reason
        '
        Me.cboDrvSR22Reason.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDrvSR22Reason.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDrvSR22Reason.FormattingEnabled = True
        Me.cboDrvSR22Reason.Items.AddRange(New Object() {"No Insurance", "Accident with Death", "Accident with No Insurance", "Multiple Reckless/Majors", "Drug/Alcohol Related", "Mandatory Insurance Supervision", "Other"})
        Me.cboDrvSR22Reason.Location = New System.Drawing.Point(9, 178)
        Me.cboDrvSR22Reason.Name = "cboDrvSR22Reason"
        Me.cboDrvSR22Reason.Size = New System.Drawing.Size(145, 22)
        Me.cboDrvSR22Reason.TabIndex = 20
        '
        'txtDrvSR22CaseNumber
        '
        Me.txtDrvSR22CaseNumber.Location = New System.Drawing.Point(9, 135)
        Me.txtDrvSR22CaseNumber.Name = "txtDrvSR22CaseNumber"
        Me.txtDrvSR22CaseNumber.Size = New System.Drawing.Size(145, 20)
        Me.txtDrvSR22CaseNumber.TabIndex = 19
        '
        'cboDrvSR22State
        '
        Me.cboDrvSR22State.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDrvSR22State.DropDownWidth = 50
        Me.cboDrvSR22State.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDrvSR22State.IntegralHeight = False
        Me.cboDrvSR22State.Location = New System.Drawing.Point(9, 92)
        Me.cboDrvSR22State.Margin = New System.Windows.Forms.Padding(0)
        Me.cboDrvSR22State.MaximumSize = New System.Drawing.Size(583, 0)
        Me.cboDrvSR22State.MinimumSize = New System.Drawing.Size(58, 0)
        Me.cboDrvSR22State.Name = "cboDrvSR22State"
        Me.cboDrvSR22State.Size = New System.Drawing.Size(58, 22)
        Me.cboDrvSR22State.TabIndex = 18
        '
        'dtpDrvSR22Date
        '
        Me.dtpDrvSR22Date.CustomFormat = "MM/dd/yyyy"
        Me.dtpDrvSR22Date.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDrvSR22Date.Location = New System.Drawing.Point(9, 49)
        Me.dtpDrvSR22Date.MaxDate = New Date(2079, 6, 6, 0, 0, 0, 0)
        Me.dtpDrvSR22Date.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dtpDrvSR22Date.Name = "dtpDrvSR22Date"
        Me.dtpDrvSR22Date.Size = New System.Drawing.Size(104, 20)
        Me.dtpDrvSR22Date.TabIndex = 17
        '
        'lblDrvInstructions
        '
        Me.lblDrvInstructions.AutoSize = True
        Me.lblDrvInstructions.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.lblDrvInstructions.Location = New System.Drawing.Point(186, 23)
        Me.lblDrvInstructions.Name = "lblDrvInstructions"
        Me.lblDrvInstructions.Size = New System.Drawing.Size(324, 16)
        Me.lblDrvInstructions.TabIndex = 32
        Me.lblDrvInstructions.Text = "Select a Driver from the list to Edit its information."
        '
        'pnlDriverEndorsment
        '
        Me.pnlDriverEndorsment.Controls.Add(Me.btnDrLicense)
        Me.pnlDriverEndorsment.Controls.Add(Me.btnDriverSSN)
        Me.pnlDriverEndorsment.Controls.Add(Me.chkDrvExcluded)
        Me.pnlDriverEndorsment.Controls.Add(Me.txtDrvSSN)
        Me.pnlDriverEndorsment.Controls.Add(Me.cboDrvYearsLicensed)
        Me.pnlDriverEndorsment.Controls.Add(Me.lblDrvYearsLicensed)
        Me.pnlDriverEndorsment.Controls.Add(Me.lblDrvStateLicensed)
        Me.pnlDriverEndorsment.Controls.Add(Me.cboDrvStateLicensed)
        Me.pnlDriverEndorsment.Controls.Add(Me.txtDrvDriverLicense)
        Me.pnlDriverEndorsment.Controls.Add(Me.lblDrvDriverLicense)
        Me.pnlDriverEndorsment.Controls.Add(Me.lblDrvSSN)
        Me.pnlDriverEndorsment.Controls.Add(Me.txtDrvAge)
        Me.pnlDriverEndorsment.Controls.Add(Me.lblDrvAge)
        Me.pnlDriverEndorsment.Controls.Add(Me.cboDrvRelation)
        Me.pnlDriverEndorsment.Controls.Add(Me.lblDrvRelation)
        Me.pnlDriverEndorsment.Controls.Add(Me.cboDrvMarital)
        Me.pnlDriverEndorsment.Controls.Add(Me.lblDrvMarital)
        Me.pnlDriverEndorsment.Controls.Add(Me.cboDrvGender)
        Me.pnlDriverEndorsment.Controls.Add(Me.lblDrvGender)
        Me.pnlDriverEndorsment.Controls.Add(Me.dtpDrvDateOfBirth)
        Me.pnlDriverEndorsment.Controls.Add(Me.lblDrvDateOfBirth)
        Me.pnlDriverEndorsment.Controls.Add(Me.txtDrvLastName)
        Me.pnlDriverEndorsment.Controls.Add(Me.lblDrvLastName)
        Me.pnlDriverEndorsment.Controls.Add(Me.txtDrvFirstName)
        Me.pnlDriverEndorsment.Controls.Add(Me.lblDrvFirstName)
        Me.pnlDriverEndorsment.Location = New System.Drawing.Point(186, 49)
        Me.pnlDriverEndorsment.Name = "pnlDriverEndorsment"
        Me.pnlDriverEndorsment.Size = New System.Drawing.Size(394, 235)
        Me.pnlDriverEndorsment.TabIndex = 31
        '
        'btnDrLicense
        '
        Me.btnDrLicense.Location = New System.Drawing.Point(158, 171)
        Me.btnDrLicense.Name = "btnDrLicense"
        Me.btnDrLicense.Size = New System.Drawing.Size(56, 23)
        Me.btnDrLicense.TabIndex = 12
        Me.btnDrLicense.Text = "Show"
        Me.btnDrLicense.UseVisualStyleBackColor = True
        '
        'btnDriverSSN
        '
        Me.btnDriverSSN.Location = New System.Drawing.Point(284, 77)
        Me.btnDriverSSN.Name = "btnDriverSSN"
        Me.btnDriverSSN.Size = New System.Drawing.Size(56, 23)
        Me.btnDriverSSN.TabIndex = 7
        Me.btnDriverSSN.Text = "Show"
        Me.btnDriverSSN.UseVisualStyleBackColor = True
        '
        'chkDrvExcluded
        '
        Me.chkDrvExcluded.AutoSize = True
        Me.chkDrvExcluded.Location = New System.Drawing.Point(16, 206)
        Me.chkDrvExcluded.Name = "chkDrvExcluded"
        Me.chkDrvExcluded.Size = New System.Drawing.Size(70, 17)
        Me.chkDrvExcluded.TabIndex = 15
        Me.chkDrvExcluded.Text = "Excluded"
        Me.chkDrvExcluded.UseVisualStyleBackColor = True
        '
        'txtDrvSSN
        '
        Me.txtDrvSSN.HidePromptOnLeave = True
        Me.txtDrvSSN.Location = New System.Drawing.Point(191, 77)
        Me.txtDrvSSN.Mask = "000-00-0000"
        Me.txtDrvSSN.Name = "txtDrvSSN"
        Me.txtDrvSSN.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtDrvSSN.Size = New System.Drawing.Size(91, 20)
        Me.txtDrvSSN.TabIndex = 6
        '
        'cboDrvYearsLicensed
        '
        Me.cboDrvYearsLicensed.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDrvYearsLicensed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDrvYearsLicensed.FormattingEnabled = True
        Me.cboDrvYearsLicensed.Items.AddRange(New Object() {"New Lic", "< 1 Year", "1-2 Years", "2-3 Years", "> 3 Years", "Not Lic"})
        Me.cboDrvYearsLicensed.Location = New System.Drawing.Point(312, 173)
        Me.cboDrvYearsLicensed.Name = "cboDrvYearsLicensed"
        Me.cboDrvYearsLicensed.Size = New System.Drawing.Size(64, 22)
        Me.cboDrvYearsLicensed.TabIndex = 14
        '
        'lblDrvYearsLicensed
        '
        Me.lblDrvYearsLicensed.AutoSize = True
        Me.lblDrvYearsLicensed.Location = New System.Drawing.Point(295, 154)
        Me.lblDrvYearsLicensed.Name = "lblDrvYearsLicensed"
        Me.lblDrvYearsLicensed.Size = New System.Drawing.Size(80, 13)
        Me.lblDrvYearsLicensed.TabIndex = 50
        Me.lblDrvYearsLicensed.Text = "Years Licensed"
        '
        'lblDrvStateLicensed
        '
        Me.lblDrvStateLicensed.AutoSize = True
        Me.lblDrvStateLicensed.Location = New System.Drawing.Point(207, 154)
        Me.lblDrvStateLicensed.Name = "lblDrvStateLicensed"
        Me.lblDrvStateLicensed.Size = New System.Drawing.Size(72, 13)
        Me.lblDrvStateLicensed.TabIndex = 48
        Me.lblDrvStateLicensed.Text = "License State"
        '
        'cboDrvStateLicensed
        '
        Me.cboDrvStateLicensed.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDrvStateLicensed.DropDownWidth = 50
        Me.cboDrvStateLicensed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDrvStateLicensed.IntegralHeight = False
        Me.cboDrvStateLicensed.Location = New System.Drawing.Point(222, 173)
        Me.cboDrvStateLicensed.Margin = New System.Windows.Forms.Padding(0)
        Me.cboDrvStateLicensed.MaximumSize = New System.Drawing.Size(583, 0)
        Me.cboDrvStateLicensed.MinimumSize = New System.Drawing.Size(58, 0)
        Me.cboDrvStateLicensed.Name = "cboDrvStateLicensed"
        Me.cboDrvStateLicensed.Size = New System.Drawing.Size(58, 22)
        Me.cboDrvStateLicensed.TabIndex = 13
        '
        'txtDrvDriverLicense
        '
        Me.txtDrvDriverLicense.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDrvDriverLicense.Location = New System.Drawing.Point(16, 173)
        Me.txtDrvDriverLicense.MaxLength = 256
        Me.txtDrvDriverLicense.Name = "txtDrvDriverLicense"
        Me.txtDrvDriverLicense.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtDrvDriverLicense.Size = New System.Drawing.Size(141, 20)
        Me.txtDrvDriverLicense.TabIndex = 11
        '
        'lblDrvDriverLicense
        '
        Me.lblDrvDriverLicense.AutoSize = True
        Me.lblDrvDriverLicense.Location = New System.Drawing.Point(12, 154)
        Me.lblDrvDriverLicense.Name = "lblDrvDriverLicense"
        Me.lblDrvDriverLicense.Size = New System.Drawing.Size(75, 13)
        Me.lblDrvDriverLicense.TabIndex = 46
        Me.lblDrvDriverLicense.Text = "Driver License"
        '
        'lblDrvSSN
        '
        Me.lblDrvSSN.AutoSize = True
        Me.lblDrvSSN.Location = New System.Drawing.Point(187, 58)
        Me.lblDrvSSN.Name = "lblDrvSSN"
        Me.lblDrvSSN.Size = New System.Drawing.Size(29, 13)
        Me.lblDrvSSN.TabIndex = 38
        Me.lblDrvSSN.Text = "SSN"
        '
        'txtDrvAge
        '
        Me.txtDrvAge.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtDrvAge.Location = New System.Drawing.Point(132, 77)
        Me.txtDrvAge.Name = "txtDrvAge"
        Me.txtDrvAge.ReadOnly = True
        Me.txtDrvAge.Size = New System.Drawing.Size(45, 20)
        Me.txtDrvAge.TabIndex = 37
        Me.txtDrvAge.TabStop = False
        '
        'lblDrvAge
        '
        Me.lblDrvAge.AutoSize = True
        Me.lblDrvAge.Location = New System.Drawing.Point(128, 58)
        Me.lblDrvAge.Name = "lblDrvAge"
        Me.lblDrvAge.Size = New System.Drawing.Size(26, 13)
        Me.lblDrvAge.TabIndex = 36
        Me.lblDrvAge.Text = "Age"
        '
        'cboDrvRelation
        '
        Me.cboDrvRelation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDrvRelation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDrvRelation.FormattingEnabled = True
        Me.cboDrvRelation.Items.AddRange(New Object() {"Insured", "Spouse", "Child", "Parent", "Related", "Non-Rel", "Other"})
        Me.cboDrvRelation.Location = New System.Drawing.Point(263, 125)
        Me.cboDrvRelation.Name = "cboDrvRelation"
        Me.cboDrvRelation.Size = New System.Drawing.Size(120, 22)
        Me.cboDrvRelation.TabIndex = 10
        '
        'lblDrvRelation
        '
        Me.lblDrvRelation.AutoSize = True
        Me.lblDrvRelation.Location = New System.Drawing.Point(259, 106)
        Me.lblDrvRelation.Name = "lblDrvRelation"
        Me.lblDrvRelation.Size = New System.Drawing.Size(96, 13)
        Me.lblDrvRelation.TabIndex = 44
        Me.lblDrvRelation.Text = "Relation to Insured"
        '
        'cboDrvMarital
        '
        Me.cboDrvMarital.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDrvMarital.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDrvMarital.FormattingEnabled = True
        Me.cboDrvMarital.Items.AddRange(New Object() {"Married", "Single", "Divorced"})
        Me.cboDrvMarital.Location = New System.Drawing.Point(132, 125)
        Me.cboDrvMarital.Name = "cboDrvMarital"
        Me.cboDrvMarital.Size = New System.Drawing.Size(118, 22)
        Me.cboDrvMarital.TabIndex = 9
        '
        'lblDrvMarital
        '
        Me.lblDrvMarital.AutoSize = True
        Me.lblDrvMarital.Location = New System.Drawing.Point(128, 106)
        Me.lblDrvMarital.Name = "lblDrvMarital"
        Me.lblDrvMarital.Size = New System.Drawing.Size(71, 13)
        Me.lblDrvMarital.TabIndex = 42
        Me.lblDrvMarital.Text = "Marital Status"
        '
        'cboDrvGender
        '
        Me.cboDrvGender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDrvGender.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDrvGender.FormattingEnabled = True
        Me.cboDrvGender.Items.AddRange(New Object() {"Male", "Female"})
        Me.cboDrvGender.Location = New System.Drawing.Point(16, 125)
        Me.cboDrvGender.Name = "cboDrvGender"
        Me.cboDrvGender.Size = New System.Drawing.Size(105, 22)
        Me.cboDrvGender.TabIndex = 8
        '
        'lblDrvGender
        '
        Me.lblDrvGender.AutoSize = True
        Me.lblDrvGender.Location = New System.Drawing.Point(12, 106)
        Me.lblDrvGender.Name = "lblDrvGender"
        Me.lblDrvGender.Size = New System.Drawing.Size(42, 13)
        Me.lblDrvGender.TabIndex = 40
        Me.lblDrvGender.Text = "Gender"
        '
        'dtpDrvDateOfBirth
        '
        Me.dtpDrvDateOfBirth.CustomFormat = "MM/dd/yyyy"
        Me.dtpDrvDateOfBirth.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDrvDateOfBirth.Location = New System.Drawing.Point(16, 77)
        Me.dtpDrvDateOfBirth.MaxDate = New Date(2079, 6, 6, 0, 0, 0, 0)
        Me.dtpDrvDateOfBirth.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dtpDrvDateOfBirth.Name = "dtpDrvDateOfBirth"
        Me.dtpDrvDateOfBirth.Size = New System.Drawing.Size(104, 20)
        Me.dtpDrvDateOfBirth.TabIndex = 5
        '
        'lblDrvDateOfBirth
        '
        Me.lblDrvDateOfBirth.AutoSize = True
        Me.lblDrvDateOfBirth.Location = New System.Drawing.Point(12, 58)
        Me.lblDrvDateOfBirth.Name = "lblDrvDateOfBirth"
        Me.lblDrvDateOfBirth.Size = New System.Drawing.Size(66, 13)
        Me.lblDrvDateOfBirth.TabIndex = 34
        Me.lblDrvDateOfBirth.Text = "Date of Birth"
        '
        'txtDrvLastName
        '
        Me.txtDrvLastName.Location = New System.Drawing.Point(190, 29)
        Me.txtDrvLastName.MaxLength = 20
        Me.txtDrvLastName.Name = "txtDrvLastName"
        Me.txtDrvLastName.Size = New System.Drawing.Size(160, 20)
        Me.txtDrvLastName.TabIndex = 4
        '
        'lblDrvLastName
        '
        Me.lblDrvLastName.AutoSize = True
        Me.lblDrvLastName.Location = New System.Drawing.Point(186, 10)
        Me.lblDrvLastName.Name = "lblDrvLastName"
        Me.lblDrvLastName.Size = New System.Drawing.Size(58, 13)
        Me.lblDrvLastName.TabIndex = 32
        Me.lblDrvLastName.Text = "Last Name"
        '
        'txtDrvFirstName
        '
        Me.txtDrvFirstName.Location = New System.Drawing.Point(16, 29)
        Me.txtDrvFirstName.MaxLength = 20
        Me.txtDrvFirstName.Name = "txtDrvFirstName"
        Me.txtDrvFirstName.Size = New System.Drawing.Size(161, 20)
        Me.txtDrvFirstName.TabIndex = 3
        '
        'lblDrvFirstName
        '
        Me.lblDrvFirstName.AutoSize = True
        Me.lblDrvFirstName.Location = New System.Drawing.Point(13, 10)
        Me.lblDrvFirstName.Name = "lblDrvFirstName"
        Me.lblDrvFirstName.Size = New System.Drawing.Size(57, 13)
        Me.lblDrvFirstName.TabIndex = 30
        Me.lblDrvFirstName.Text = "First Name"
        '
        'chkDrvSR22
        '
        Me.chkDrvSR22.AutoSize = True
        Me.chkDrvSR22.Location = New System.Drawing.Point(8, 12)
        Me.chkDrvSR22.Name = "chkDrvSR22"
        Me.chkDrvSR22.Size = New System.Drawing.Size(56, 17)
        Me.chkDrvSR22.TabIndex = 36
        Me.chkDrvSR22.Text = "SR-22"
        Me.chkDrvSR22.UseVisualStyleBackColor = True
        '
        'frmDriverEndorsement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(786, 393)
        Me.Controls.Add(Me.pnlEndDrivers)
        Me.Controls.Add(Me.btnOK)
        Me.Name = "frmDriverEndorsement"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Endorsements "
        Me.pnlEndDrivers.ResumeLayout(False)
        Me.pnlEndDrivers.PerformLayout()
        Me.pnlDriverList.ResumeLayout(False)
        Me.pnlDriverListButtons.ResumeLayout(False)
        Me.pnlViolations.ResumeLayout(False)
        Me.pnlViolations.PerformLayout()
        CType(Me.rgvViolations.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgvViolations, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDrvSR22.ResumeLayout(False)
        Me.grpDrvSR22.PerformLayout()
        Me.pnlDriverEndorsment.ResumeLayout(False)
        Me.pnlDriverEndorsment.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents MainToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents pnlEndDrivers As System.Windows.Forms.Panel
    Friend WithEvents pnlDriverList As System.Windows.Forms.Panel
    Friend WithEvents lstDrivers As System.Windows.Forms.ListBox
    Friend WithEvents pnlViolations As System.Windows.Forms.Panel
    Friend WithEvents rgvViolations As Telerik.WinControls.UI.RadGridView
    Friend WithEvents lnkExpandViolations As System.Windows.Forms.LinkLabel
    Friend WithEvents lblViolations As System.Windows.Forms.Label
    Public WithEvents btnDrvAddViolation As System.Windows.Forms.Button
    Public WithEvents btnDrvRemoveViolation As System.Windows.Forms.Button
    Public WithEvents cboDrvViolation As System.Windows.Forms.ComboBox
    Friend WithEvents grpDrvSR22 As System.Windows.Forms.GroupBox
    Friend WithEvents lblDrvSR22Reason As System.Windows.Forms.Label
    Friend WithEvents lblDrvSR22CaseNumber As System.Windows.Forms.Label
    Friend WithEvents lblDrvSR22State As System.Windows.Forms.Label
    Friend WithEvents lblDrvSR22Date As System.Windows.Forms.Label
    Friend WithEvents cboDrvSR22Reason As System.Windows.Forms.ComboBox
    Friend WithEvents txtDrvSR22CaseNumber As System.Windows.Forms.TextBox
    Friend WithEvents cboDrvSR22State As System.Windows.Forms.ComboBox
    Friend WithEvents dtpDrvSR22Date As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDrvInstructions As System.Windows.Forms.Label
    Friend WithEvents pnlDriverEndorsment As System.Windows.Forms.Panel
    Friend WithEvents btnDrLicense As System.Windows.Forms.Button
    Friend WithEvents btnDriverSSN As System.Windows.Forms.Button
    Friend WithEvents chkDrvExcluded As System.Windows.Forms.CheckBox
    Friend WithEvents txtDrvSSN As System.Windows.Forms.MaskedTextBox
    Friend WithEvents cboDrvYearsLicensed As System.Windows.Forms.ComboBox
    Friend WithEvents lblDrvYearsLicensed As System.Windows.Forms.Label
    Friend WithEvents lblDrvStateLicensed As System.Windows.Forms.Label
    Friend WithEvents cboDrvStateLicensed As System.Windows.Forms.ComboBox
    Friend WithEvents txtDrvDriverLicense As System.Windows.Forms.TextBox
    Friend WithEvents lblDrvDriverLicense As System.Windows.Forms.Label
    Friend WithEvents lblDrvSSN As System.Windows.Forms.Label
    Friend WithEvents txtDrvAge As System.Windows.Forms.TextBox
    Friend WithEvents lblDrvAge As System.Windows.Forms.Label
    Friend WithEvents cboDrvRelation As System.Windows.Forms.ComboBox
    Friend WithEvents lblDrvRelation As System.Windows.Forms.Label
    Friend WithEvents cboDrvMarital As System.Windows.Forms.ComboBox
    Friend WithEvents lblDrvMarital As System.Windows.Forms.Label
    Friend WithEvents cboDrvGender As System.Windows.Forms.ComboBox
    Friend WithEvents lblDrvGender As System.Windows.Forms.Label
    Friend WithEvents dtpDrvDateOfBirth As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDrvDateOfBirth As System.Windows.Forms.Label
    Friend WithEvents txtDrvLastName As System.Windows.Forms.TextBox
    Friend WithEvents lblDrvLastName As System.Windows.Forms.Label
    Friend WithEvents txtDrvFirstName As System.Windows.Forms.TextBox
    Friend WithEvents lblDrvFirstName As System.Windows.Forms.Label
    Friend WithEvents pnlDriverListButtons As System.Windows.Forms.Panel
    Friend WithEvents btnDrvRemove As System.Windows.Forms.Button
    Friend WithEvents btnDrvAdd As System.Windows.Forms.Button
    Friend WithEvents chkDrvSR22 As System.Windows.Forms.CheckBox
End Class
