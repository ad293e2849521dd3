Partial Class frmEditPolicy
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmEditPolicy))
        Dim GridViewTextBoxColumn58 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDecimalColumn9 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn10 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Me.pnlPhone.Controls.Add(Me.lblCellPhone)
        Me.pnlPhone.Controls.Add(Me.lblHomePhone)
        Me.pnlPhone.Location = New System.Drawing.Point(533, 0)
        Me.pnlPhone.Name = "pnlPhone"
        Me.pnlPhone.Size = New System.Drawing.Size(217, 112)
        Me.pnlPhone.TabIndex = 2
        '
        'lblCellRequired
        '
        Me.lblCellRequired.AutoSize = True
        Me.lblCellRequired.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCellRequired.ForeColor = System.Drawing.Color.Red
        Me.lblCellRequired.Location = New System.Drawing.Point(89, 41)
        Me.lblCellRequired.Name = "lblCellRequired"
        Me.lblCellRequired.Size = New System.Drawing.Size(15, 19)
        Me.lblCellRequired.TabIndex = 14
        Me.lblCellRequired.Text = "*"
        Me.MainToolTip.SetToolTip(Me.lblCellRequired, "This field is set to required")
        Me.lblCellRequired.Visible = False
        '
        'txtFax
        '
        Me.txtFax.HidePromptOnLeave = True
        Me.txtFax.Location = New System.Drawing.Point(100, 88)
        Me.txtFax.Mask = "(999)000-0000"
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New System.Drawing.Size(100, 21)
        Me.txtFax.TabIndex = 7
        Me.MainToolTip.SetToolTip(Me.txtFax, "Fax Number")
        '
        'txtWorkPhone
        '
        Me.txtWorkPhone.HidePromptOnLeave = True
        Me.txtWorkPhone.Location = New System.Drawing.Point(100, 62)
        Me.txtWorkPhone.Mask = "(999)000-0000"
        Me.txtWorkPhone.Name = "txtWorkPhone"
        Me.txtWorkPhone.Size = New System.Drawing.Size(100, 21)
        Me.txtWorkPhone.TabIndex = 5
        Me.MainToolTip.SetToolTip(Me.txtWorkPhone, "Work Phone Number")
        '
        'txtCellPhone
        '
        Me.txtCellPhone.HidePromptOnLeave = True
        Me.txtCellPhone.Location = New System.Drawing.Point(100, 36)
        Me.txtCellPhone.Mask = "(999)000-0000"
        Me.txtCellPhone.Name = "txtCellPhone"
        Me.txtCellPhone.Size = New System.Drawing.Size(100, 21)
        Me.txtCellPhone.TabIndex = 3
        Me.MainToolTip.SetToolTip(Me.txtCellPhone, "Cell Phone Number")
        '
        'txtHomePhone
        '
        Me.txtHomePhone.AsciiOnly = True
        Me.txtHomePhone.HidePromptOnLeave = True
        Me.txtHomePhone.Location = New System.Drawing.Point(101, 10)
        Me.txtHomePhone.Mask = "(999)000-0000"
        Me.txtHomePhone.Name = "txtHomePhone"
        Me.txtHomePhone.Size = New System.Drawing.Size(100, 21)
        Me.txtHomePhone.TabIndex = 1
        Me.MainToolTip.SetToolTip(Me.txtHomePhone, "Home Phone Number")
        '
        'lblFax
        '
        Me.lblFax.AutoSize = True
        Me.lblFax.Location = New System.Drawing.Point(14, 91)
        Me.lblFax.Name = "lblFax"
        Me.lblFax.Size = New System.Drawing.Size(74, 15)
        Me.lblFax.TabIndex = 6
        Me.lblFax.Text = "Fax Number"
        '
        'lblWorkPhone
        '
        Me.lblWorkPhone.AutoSize = True
        Me.lblWorkPhone.Location = New System.Drawing.Point(14, 65)
        Me.lblWorkPhone.Name = "lblWorkPhone"
        Me.lblWorkPhone.Size = New System.Drawing.Size(74, 15)
        Me.lblWorkPhone.TabIndex = 4
        Me.lblWorkPhone.Text = "Work Phone"
        '
        'lblCellPhone
        '
        Me.lblCellPhone.AutoSize = True
        Me.lblCellPhone.Location = New System.Drawing.Point(16, 38)
        Me.lblCellPhone.Name = "lblCellPhone"
        Me.lblCellPhone.Size = New System.Drawing.Size(68, 15)
        Me.lblCellPhone.TabIndex = 2
        Me.lblCellPhone.Text = "Cell Phone"
        '
        'lblHomePhone
        '
        Me.lblHomePhone.AutoSize = True
        Me.lblHomePhone.Location = New System.Drawing.Point(14, 13)
        Me.lblHomePhone.Name = "lblHomePhone"
        Me.lblHomePhone.Size = New System.Drawing.Size(80, 15)
        Me.lblHomePhone.TabIndex = 0
        Me.lblHomePhone.Text = "Home Phone"
        '
        'pnlInsured
        '
        Me.pnlInsured.AutoSize = True
        Me.pnlInsured.Controls.Add(Me.dtpAnniversary)
        Me.pnlInsured.Controls.Add(Me.Label53)
        Me.pnlInsured.Controls.Add(Me.Label47)
        Me.pnlInsured.Controls.Add(Me.cboEmailStatus)
        Me.pnlInsured.Controls.Add(Me.lblEmailReq)
        Me.pnlInsured.Controls.Add(Me.Label42)
        Me.pnlInsured.Controls.Add(Me.cboLanguage)
        Me.pnlInsured.Controls.Add(Me.txtEmail)
        Me.pnlInsured.Controls.Add(Me.chkOwnsHome)
        Me.pnlInsured.Controls.Add(Me.lblEmail)
        Me.pnlInsured.Controls.Add(Me.txtZipCode)
        Me.pnlInsured.Controls.Add(Me.cboState)
        Me.pnlInsured.Controls.Add(Me.txtCity)
        Me.pnlInsured.Controls.Add(Me.lnkAddress)
        Me.pnlInsured.Controls.Add(Me.txtAddress)
        Me.pnlInsured.Controls.Add(Me.lblAddress)
        Me.pnlInsured.Controls.Add(Me.lblApplicantName)
        Me.pnlInsured.Controls.Add(Me.txtApplicantName)
        Me.pnlInsured.Location = New System.Drawing.Point(1, 9)
        Me.pnlInsured.Name = "pnlInsured"
        Me.pnlInsured.Size = New System.Drawing.Size(551, 157)
        Me.pnlInsured.TabIndex = 1
        '
        'dtpAnniversary
        '
        Me.dtpAnniversary.CustomFormat = "MM/dd/yyyy"
        Me.dtpAnniversary.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpAnniversary.Location = New System.Drawing.Point(114, 103)
        Me.dtpAnniversary.MaxDate = New Date(2079, 6, 6, 0, 0, 0, 0)
        Me.dtpAnniversary.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dtpAnniversary.Name = "dtpAnniversary"
        Me.dtpAnniversary.Size = New System.Drawing.Size(104, 21)
        Me.dtpAnniversary.TabIndex = 14
        Me.dtpAnniversary.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.Label53.Location = New System.Drawing.Point(15, 103)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(75, 16)
        Me.Label53.TabIndex = 16
        Me.Label53.Text = "Anniversary"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(423, 59)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(65, 14)
        Me.Label47.TabIndex = 15
        Me.Label47.Text = "Email Status"
        '
        'cboEmailStatus
        '
        Me.cboEmailStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEmailStatus.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboEmailStatus.FormattingEnabled = True
        Me.cboEmailStatus.ItemHeight = 14
        Me.cboEmailStatus.Items.AddRange(New Object() {"", "Active", "Soft Bounce", "Inactive", "Opt-Out"})
        Me.cboEmailStatus.Location = New System.Drawing.Point(421, 76)
        Me.cboEmailStatus.Name = "cboEmailStatus"
        Me.cboEmailStatus.Size = New System.Drawing.Size(105, 22)
        Me.cboEmailStatus.TabIndex = 11
        '
        'lblEmailReq
        '
        Me.lblEmailReq.AutoSize = True
        Me.lblEmailReq.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmailReq.ForeColor = System.Drawing.Color.Red
        Me.lblEmailReq.Location = New System.Drawing.Point(93, 83)
        Me.lblEmailReq.Name = "lblEmailReq"
        Me.lblEmailReq.Size = New System.Drawing.Size(15, 19)
        Me.lblEmailReq.TabIndex = 13
        Me.lblEmailReq.Text = "*"
        Me.MainToolTip.SetToolTip(Me.lblEmailReq, "This field is set to required")
        Me.lblEmailReq.Visible = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(319, 106)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(94, 14)
        Me.Label42.TabIndex = 12
        Me.Label42.Text = "Primary Language"
        '
        'cboLanguage
        '
        Me.cboLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLanguage.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLanguage.FormattingEnabled = True
        Me.cboLanguage.ItemHeight = 14
        Me.cboLanguage.Items.AddRange(New Object() {"", "English", "Spanish", "French", "Russian", "German", "Polish", "Chinese", "Japanese", "Korean", "Vietnamese"})
        Me.cboLanguage.Location = New System.Drawing.Point(422, 102)
        Me.cboLanguage.Name = "cboLanguage"
        Me.cboLanguage.Size = New System.Drawing.Size(105, 22)
        Me.cboLanguage.TabIndex = 17
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(114, 77)
        Me.txtEmail.MaxLength = 200
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(288, 21)
        Me.txtEmail.TabIndex = 10
        Me.MainToolTip.SetToolTip(Me.txtEmail, "Client's email address")
        '
        'chkOwnsHome
        '
        Me.chkOwnsHome.AutoSize = True
        Me.chkOwnsHome.Location = New System.Drawing.Point(355, 2)
        Me.chkOwnsHome.Name = "chkOwnsHome"
        Me.chkOwnsHome.Size = New System.Drawing.Size(99, 19)
        Me.chkOwnsHome.TabIndex = 2
        Me.chkOwnsHome.Text = "Home Owner"
        Me.MainToolTip.SetToolTip(Me.chkOwnsHome, "Check if homeowner.")
        Me.chkOwnsHome.UseVisualStyleBackColor = True
        '
        'lblEmail
        '
        Me.lblEmail.AutoSize = True
        Me.lblEmail.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmail.Location = New System.Drawing.Point(15, 80)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(41, 16)
        Me.lblEmail.TabIndex = 9
        Me.lblEmail.Text = "Email"
        '
        'txtZipCode
        '
        Me.txtZipCode.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.txtZipCode.Location = New System.Drawing.Point(346, 51)
        Me.txtZipCode.MaximumSize = New System.Drawing.Size(1166, 22)
        Me.txtZipCode.MaxLength = 10
        Me.txtZipCode.MinimumSize = New System.Drawing.Size(4, 22)
        Me.txtZipCode.Name = "txtZipCode"
        Me.txtZipCode.Size = New System.Drawing.Size(77, 22)
        Me.txtZipCode.TabIndex = 7
        Me.MainToolTip.SetToolTip(Me.txtZipCode, "Zip Code")
        '
        'cboState
        '
        Me.cboState.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboState.DropDownWidth = 50
        Me.cboState.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboState.IntegralHeight = False
        Me.cboState.Location = New System.Drawing.Point(284, 51)
        Me.cboState.Margin = New System.Windows.Forms.Padding(0)
        Me.cboState.MaximumSize = New System.Drawing.Size(583, 0)
        Me.cboState.MinimumSize = New System.Drawing.Size(58, 0)
        Me.cboState.Name = "cboState"
        Me.cboState.Size = New System.Drawing.Size(58, 22)
        Me.cboState.TabIndex = 6
        Me.MainToolTip.SetToolTip(Me.cboState, "State")
        '
        'txtCity
        '
        Me.txtCity.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCity.Location = New System.Drawing.Point(114, 51)
        Me.txtCity.MaxLength = 50
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(165, 22)
        Me.txtCity.TabIndex = 5
        Me.MainToolTip.SetToolTip(Me.txtCity, "City")
        '
        'lnkAddress
        '
        Me.lnkAddress.AutoSize = True
        Me.lnkAddress.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkAddress.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkAddress.LinkColor = System.Drawing.Color.CornflowerBlue
        Me.lnkAddress.Location = New System.Drawing.Point(439, 29)
        Me.lnkAddress.Name = "lnkAddress"
        Me.lnkAddress.Size = New System.Drawing.Size(49, 28)
        Me.lnkAddress.TabIndex = 8
        Me.lnkAddress.TabStop = True
        Me.lnkAddress.Text = "Mailing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Address"
        Me.MainToolTip.SetToolTip(Me.lnkAddress, "Click here to enter/view the Mailing Address.")
        '
        'txtAddress
        '
        Me.txtAddress.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.txtAddress.Location = New System.Drawing.Point(114, 25)
        Me.txtAddress.MaximumSize = New System.Drawing.Size(1166, 22)
        Me.txtAddress.MaxLength = 60
        Me.txtAddress.MinimumSize = New System.Drawing.Size(4, 22)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(308, 22)
        Me.txtAddress.TabIndex = 4
        Me.MainToolTip.SetToolTip(Me.txtAddress, "Street Address")
        '
        'lblAddress
        '
        Me.lblAddress.AutoSize = True
        Me.lblAddress.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddress.Location = New System.Drawing.Point(15, 28)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(58, 32)
        Me.lblAddress.TabIndex = 3
        Me.lblAddress.Text = "Physical" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Address"
        '
        'lblApplicantName
        '
        Me.lblApplicantName.AutoSize = True
        Me.lblApplicantName.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblApplicantName.Location = New System.Drawing.Point(15, 3)
        Me.lblApplicantName.Name = "lblApplicantName"
        Me.lblApplicantName.Size = New System.Drawing.Size(100, 16)
        Me.lblApplicantName.TabIndex = 0
        Me.lblApplicantName.Text = "Applicant Name"
        '
        'txtApplicantName
        '
        Me.txtApplicantName.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.txtApplicantName.Location = New System.Drawing.Point(114, 0)
        Me.txtApplicantName.MaximumSize = New System.Drawing.Size(1166, 22)
        Me.txtApplicantName.MaxLength = 100
        Me.txtApplicantName.MinimumSize = New System.Drawing.Size(4, 22)
        Me.txtApplicantName.Name = "txtApplicantName"
        Me.txtApplicantName.Size = New System.Drawing.Size(227, 22)
        Me.txtApplicantName.TabIndex = 1
        '
        'pnlHeader
        '
        Me.pnlHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlHeader.BackColor = System.Drawing.Color.White
        Me.pnlHeader.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHeader.Controls.Add(Me.lblTitleEffectiveDateValue)
        Me.pnlHeader.Controls.Add(Me.lblTitlePolicyTermValue)
        Me.pnlHeader.Controls.Add(Me.lblTitleEffectiveDate)
        Me.pnlHeader.Controls.Add(Me.lblTitlePolicyTerm)
        Me.pnlHeader.Controls.Add(Me.lblPolicyTypeTitle)
        Me.pnlHeader.Controls.Add(Me.lblTitleApplicantName)
        Me.pnlHeader.Location = New System.Drawing.Point(-1, -1)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(759, 51)
        Me.pnlHeader.TabIndex = 0
        '
        'lblTitleEffectiveDateValue
        '
        Me.lblTitleEffectiveDateValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitleEffectiveDateValue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleEffectiveDateValue.Location = New System.Drawing.Point(679, 27)
        Me.lblTitleEffectiveDateValue.Name = "lblTitleEffectiveDateValue"
        Me.lblTitleEffectiveDateValue.Size = New System.Drawing.Size(73, 16)
        Me.lblTitleEffectiveDateValue.TabIndex = 5
        Me.lblTitleEffectiveDateValue.Text = "01/01/1753"
        '
        'lblTitlePolicyTermValue
        '
        Me.lblTitlePolicyTermValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitlePolicyTermValue.AutoSize = True
        Me.lblTitlePolicyTermValue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitlePolicyTermValue.Location = New System.Drawing.Point(679, 6)
        Me.lblTitlePolicyTermValue.Name = "lblTitlePolicyTermValue"
        Me.lblTitlePolicyTermValue.Size = New System.Drawing.Size(55, 16)
        Me.lblTitlePolicyTermValue.TabIndex = 3
        Me.lblTitlePolicyTermValue.Text = "1 Month"
        '
        'lblTitleEffectiveDate
        '
        Me.lblTitleEffectiveDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitleEffectiveDate.AutoSize = True
        Me.lblTitleEffectiveDate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleEffectiveDate.Location = New System.Drawing.Point(572, 27)
        Me.lblTitleEffectiveDate.Name = "lblTitleEffectiveDate"
        Me.lblTitleEffectiveDate.Size = New System.Drawing.Size(95, 16)
        Me.lblTitleEffectiveDate.TabIndex = 4
        Me.lblTitleEffectiveDate.Text = "Effective Date"
        '
        'lblTitlePolicyTerm
        '
        Me.lblTitlePolicyTerm.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitlePolicyTerm.AutoSize = True
        Me.lblTitlePolicyTerm.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitlePolicyTerm.Location = New System.Drawing.Point(583, 6)
        Me.lblTitlePolicyTerm.Name = "lblTitlePolicyTerm"
        Me.lblTitlePolicyTerm.Size = New System.Drawing.Size(83, 16)
        Me.lblTitlePolicyTerm.TabIndex = 2
        Me.lblTitlePolicyTerm.Text = "Policy Term"
        '
        'lblPolicyTypeTitle
        '
        Me.lblPolicyTypeTitle.AutoSize = True
        Me.lblPolicyTypeTitle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPolicyTypeTitle.Location = New System.Drawing.Point(3, 3)
        Me.lblPolicyTypeTitle.Name = "lblPolicyTypeTitle"
        Me.lblPolicyTypeTitle.Size = New System.Drawing.Size(138, 15)
        Me.lblPolicyTypeTitle.TabIndex = 0
        Me.lblPolicyTypeTitle.Text = "HOMEOWNERS POLICY"
        Me.lblPolicyTypeTitle.UseMnemonic = False
        '
        'lblTitleApplicantName
        '
        Me.lblTitleApplicantName.BackColor = System.Drawing.Color.Transparent
        Me.lblTitleApplicantName.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleApplicantName.Location = New System.Drawing.Point(1, 16)
        Me.lblTitleApplicantName.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTitleApplicantName.Name = "lblTitleApplicantName"
        Me.lblTitleApplicantName.Size = New System.Drawing.Size(457, 30)
        Me.lblTitleApplicantName.TabIndex = 1
        Me.lblTitleApplicantName.Text = "John Doe, 12345678-A"
        Me.lblTitleApplicantName.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblTitleApplicantName.UseMnemonic = False
        '
        'MainToolTip
        '
        Me.MainToolTip.ShowAlways = True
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
        Me.lnkEndMergeSelected.Size = New System.Drawing.Size(99, 16)
        Me.lnkEndMergeSelected.TabIndex = 4
        Me.lnkEndMergeSelected.TabStop = True
        Me.lnkEndMergeSelected.Text = "Merge Selected"
        Me.MainToolTip.SetToolTip(Me.lnkEndMergeSelected, resources.GetString("lnkEndMergeSelected.ToolTip"))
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
        Me.MainToolTip.SetToolTip(Me.lblEndX, "Close")
        '
        'lnkEndSelectNone
        '
        Me.lnkEndSelectNone.AutoSize = True
        Me.lnkEndSelectNone.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.lnkEndSelectNone.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkEndSelectNone.LinkColor = System.Drawing.Color.CornflowerBlue
        Me.lnkEndSelectNone.Location = New System.Drawing.Point(79, 156)
        Me.lnkEndSelectNone.Name = "lnkEndSelectNone"
        Me.lnkEndSelectNone.Size = New System.Drawing.Size(38, 16)
        Me.lnkEndSelectNone.TabIndex = 3
        Me.lnkEndSelectNone.TabStop = True
        Me.lnkEndSelectNone.Text = "None"
        Me.MainToolTip.SetToolTip(Me.lnkEndSelectNone, "Unchecks all items in the list.")
        '
        'lnkEndSelectAll
        '
        Me.lnkEndSelectAll.AutoSize = True
        Me.lnkEndSelectAll.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.lnkEndSelectAll.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkEndSelectAll.LinkColor = System.Drawing.Color.CornflowerBlue
        Me.lnkEndSelectAll.Location = New System.Drawing.Point(50, 156)
        Me.lnkEndSelectAll.Name = "lnkEndSelectAll"
        Me.lnkEndSelectAll.Size = New System.Drawing.Size(23, 16)
        Me.lnkEndSelectAll.TabIndex = 2
        Me.lnkEndSelectAll.TabStop = True
        Me.lnkEndSelectAll.Text = "All"
        Me.MainToolTip.SetToolTip(Me.lnkEndSelectAll, "Checks all items in the list.")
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
        Me.lnkEndWhatsThis.Size = New System.Drawing.Size(88, 16)
        Me.lnkEndWhatsThis.TabIndex = 0
        Me.lnkEndWhatsThis.TabStop = True
        Me.lnkEndWhatsThis.Text = "(What's this?)"
        Me.MainToolTip.SetToolTip(Me.lnkEndWhatsThis, resources.GetString("lnkEndWhatsThis.ToolTip"))

        '
        'lblRLWX
        '
        Me.lblRLWX.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRLWX.AutoSize = True
        Me.lblRLWX.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblRLWX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblRLWX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRLWX.Location = New System.Drawing.Point(480, 3)
        Me.lblRLWX.Name = "lblRLWX"
        Me.lblRLWX.Size = New System.Drawing.Size(17, 14)
        Me.lblRLWX.TabIndex = 14
        Me.lblRLWX.Text = " X"
        Me.lblRLWX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MainToolTip.SetToolTip(Me.lblRLWX, "Close")
        '
        'lblRLEX
        '
        Me.lblRLEX.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRLEX.AutoSize = True
        Me.lblRLEX.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblRLEX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblRLEX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRLEX.Location = New System.Drawing.Point(447, 3)
        Me.lblRLEX.Name = "lblRLEX"
        Me.lblRLEX.Size = New System.Drawing.Size(17, 14)
        Me.lblRLEX.TabIndex = 14
        Me.lblRLEX.Text = " X"
        Me.lblRLEX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MainToolTip.SetToolTip(Me.lblRLEX, "Close")
        '
        'lblCCX
        '
        Me.lblCCX.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCCX.AutoSize = True
        Me.lblCCX.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCCX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCCX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCX.Location = New System.Drawing.Point(480, 3)
        Me.lblCCX.Name = "lblCCX"
        Me.lblCCX.Size = New System.Drawing.Size(17, 14)
        Me.lblCCX.TabIndex = 14
        Me.lblCCX.Text = " X"
        Me.lblCCX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MainToolTip.SetToolTip(Me.lblCCX, "Close")
        '
        'btnCCRefresh
        '
        Me.btnCCRefresh.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnCCRefresh.BackColor = System.Drawing.SystemColors.Control
        Me.btnCCRefresh.Image = My.Resources.Resources.Refresh_24x24
        Me.btnCCRefresh.Location = New System.Drawing.Point(3, 227)
        Me.btnCCRefresh.Name = "btnCCRefresh"
        Me.btnCCRefresh.Size = New System.Drawing.Size(32, 31)
        Me.btnCCRefresh.TabIndex = 19
        Me.MainToolTip.SetToolTip(Me.btnCCRefresh, "Click here to refresh this list.")
        Me.btnCCRefresh.UseVisualStyleBackColor = True
        '
        'pnlEndorsementManager
        '
        Me.pnlEndorsementManager.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlEndorsementManager.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlEndorsementManager.Controls.Add(Me.txtEndNewMonthlyPayment)
        Me.pnlEndorsementManager.Controls.Add(Me.txtEndAgencyCommChange)
        Me.pnlEndorsementManager.Controls.Add(Me.lblEndAgencyCommChange)
        Me.pnlEndorsementManager.Controls.Add(Me.Label33)
        Me.pnlEndorsementManager.Controls.Add(Me.Label34)
        Me.pnlEndorsementManager.Controls.Add(Me.dtpEndEndorsementDate)
        Me.pnlEndorsementManager.Controls.Add(Me.lblEndEndorsementDate)
        Me.pnlEndorsementManager.Controls.Add(Me.lnkEndWhatsThis)
        Me.pnlEndorsementManager.Controls.Add(Me.btnEndCancel)
        Me.pnlEndorsementManager.Controls.Add(Me.btnEndSave)
        Me.pnlEndorsementManager.Controls.Add(Me.lblEndInstructions)
        Me.pnlEndorsementManager.Controls.Add(Me.lnkEndMergeSelected)
        Me.pnlEndorsementManager.Controls.Add(Me.lblEndX)
        Me.pnlEndorsementManager.Controls.Add(Me.lblEndTitleBar)
        Me.pnlEndorsementManager.Controls.Add(Me.lblEndDetails)
        Me.pnlEndorsementManager.Controls.Add(Me.lnkEndSelectNone)
        Me.pnlEndorsementManager.Controls.Add(Me.lnkEndSelectAll)
        Me.pnlEndorsementManager.Controls.Add(Me.txtEndorsementText)
        Me.pnlEndorsementManager.Controls.Add(Me.lblEndSelect)
        Me.pnlEndorsementManager.Controls.Add(Me.lstEndorsements)
        Me.pnlEndorsementManager.Controls.Add(Me.lblEndSelectPipe)
        Me.pnlEndorsementManager.Controls.Add(Me.lblEndBottomBox)
        Me.pnlEndorsementManager.Controls.Add(Me.lblEndNewMonthlyPayment)
        Me.pnlEndorsementManager.Controls.Add(Me.grpEndPremium)
        Me.pnlEndorsementManager.Location = New System.Drawing.Point(119, 30)
        Me.pnlEndorsementManager.Name = "pnlEndorsementManager"
        Me.pnlEndorsementManager.Size = New System.Drawing.Size(519, 487)
        Me.pnlEndorsementManager.TabIndex = 0
        Me.pnlEndorsementManager.Tag = "lstEndorsements"
        Me.pnlEndorsementManager.Visible = False
        '
        'txtEndNewMonthlyPayment
        '
        Me.txtEndNewMonthlyPayment.Location = New System.Drawing.Point(424, 415)
        Me.txtEndNewMonthlyPayment.Name = "txtEndNewMonthlyPayment"
        Me.txtEndNewMonthlyPayment.Size = New System.Drawing.Size(86, 22)
        Me.txtEndNewMonthlyPayment.TabIndex = 9
        Me.txtEndNewMonthlyPayment.Text = "0.00"
        Me.txtEndNewMonthlyPayment.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtEndAgencyCommChange
        '
        Me.txtEndAgencyCommChange.Location = New System.Drawing.Point(424, 391)
        Me.txtEndAgencyCommChange.Name = "txtEndAgencyCommChange"
        Me.txtEndAgencyCommChange.Size = New System.Drawing.Size(86, 22)
        Me.txtEndAgencyCommChange.TabIndex = 8
        Me.txtEndAgencyCommChange.Text = "0.00"
        Me.txtEndAgencyCommChange.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEndAgencyCommChange
        '
        Me.lblEndAgencyCommChange.AutoSize = True
        Me.lblEndAgencyCommChange.Location = New System.Drawing.Point(251, 394)
        Me.lblEndAgencyCommChange.Name = "lblEndAgencyCommChange"
        Me.lblEndAgencyCommChange.Size = New System.Drawing.Size(128, 16)
        Me.lblEndAgencyCommChange.TabIndex = 0
        Me.lblEndAgencyCommChange.Text = "Agency Commission"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.Label33.Location = New System.Drawing.Point(409, 394)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(15, 16)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "$"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.Label34.Location = New System.Drawing.Point(409, 418)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(15, 16)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "$"
        '
        'dtpEndEndorsementDate
        '
        Me.dtpEndEndorsementDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpEndEndorsementDate.Location = New System.Drawing.Point(138, 347)
        Me.dtpEndEndorsementDate.MaxDate = New Date(2079, 6, 6, 0, 0, 0, 0)
        Me.dtpEndEndorsementDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dtpEndEndorsementDate.Name = "dtpEndEndorsementDate"
        Me.dtpEndEndorsementDate.Size = New System.Drawing.Size(99, 22)
        Me.dtpEndEndorsementDate.TabIndex = 6
        '
        'lblEndEndorsementDate
        '
        Me.lblEndEndorsementDate.AutoSize = True
        Me.lblEndEndorsementDate.Location = New System.Drawing.Point(4, 351)
        Me.lblEndEndorsementDate.Name = "lblEndEndorsementDate"
        Me.lblEndEndorsementDate.Size = New System.Drawing.Size(116, 16)
        Me.lblEndEndorsementDate.TabIndex = 0
        Me.lblEndEndorsementDate.Text = "Endorsement Date"
        '
        'btnEndCancel
        '
        Me.btnEndCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEndCancel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnEndCancel.FlatAppearance.BorderColor = System.Drawing.Color.Gainsboro
        Me.btnEndCancel.Location = New System.Drawing.Point(443, 452)
        Me.btnEndCancel.Name = "btnEndCancel"
        Me.btnEndCancel.Size = New System.Drawing.Size(67, 30)
        Me.btnEndCancel.TabIndex = 11
        Me.btnEndCancel.Text = "&Cancel"
        Me.btnEndCancel.UseVisualStyleBackColor = True
        '
        'btnEndSave
        '
        Me.btnEndSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEndSave.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnEndSave.FlatAppearance.BorderColor = System.Drawing.Color.Gainsboro
        Me.btnEndSave.Location = New System.Drawing.Point(370, 452)
        Me.btnEndSave.Name = "btnEndSave"
        Me.btnEndSave.Size = New System.Drawing.Size(67, 30)
        Me.btnEndSave.TabIndex = 10
        Me.btnEndSave.Text = "&Save"
        Me.btnEndSave.UseVisualStyleBackColor = True
        '
        'lblEndInstructions
        '
        Me.lblEndInstructions.AutoSize = True
        Me.lblEndInstructions.Location = New System.Drawing.Point(4, 29)
        Me.lblEndInstructions.Name = "lblEndInstructions"
        Me.lblEndInstructions.Size = New System.Drawing.Size(454, 32)
        Me.lblEndInstructions.TabIndex = 0
        Me.lblEndInstructions.Text = "Check the Endorsements you want to generate for this policy. When finished " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "click the Save button."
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
        'lblEndDetails
        '
        Me.lblEndDetails.AutoSize = True
        Me.lblEndDetails.Location = New System.Drawing.Point(4, 190)
        Me.lblEndDetails.Name = "lblEndDetails"
        Me.lblEndDetails.Size = New System.Drawing.Size(379, 16)
        Me.lblEndDetails.TabIndex = 0
        Me.lblEndDetails.Text = "Edit the selected item below (Changes are saved automatically):"
        '
        'txtEndorsementText
        '
        Me.txtEndorsementText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.lblEndSelect.Size = New System.Drawing.Size(45, 16)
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
        Me.lstEndorsements.Size = New System.Drawing.Size(503, 72)
        Me.lstEndorsements.TabIndex = 1
        '
        'lblEndSelectPipe
        '
        Me.lblEndSelectPipe.AutoSize = True
        Me.lblEndSelectPipe.Location = New System.Drawing.Point(71, 156)
        Me.lblEndSelectPipe.Name = "lblEndSelectPipe"
        Me.lblEndSelectPipe.Size = New System.Drawing.Size(11, 16)
        Me.lblEndSelectPipe.TabIndex = 0
        Me.lblEndSelectPipe.Text = "|"
        '
        'lblEndBottomBox
        '
        Me.lblEndBottomBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEndBottomBox.BackColor = System.Drawing.Color.White
        Me.lblEndBottomBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEndBottomBox.Location = New System.Drawing.Point(-1, 449)
        Me.lblEndBottomBox.Name = "lblEndBottomBox"
        Me.lblEndBottomBox.Size = New System.Drawing.Size(519, 37)
        Me.lblEndBottomBox.TabIndex = 0
        '
        'lblEndNewMonthlyPayment
        '
        Me.lblEndNewMonthlyPayment.AutoSize = True
        Me.lblEndNewMonthlyPayment.Location = New System.Drawing.Point(251, 418)
        Me.lblEndNewMonthlyPayment.Name = "lblEndNewMonthlyPayment"
        Me.lblEndNewMonthlyPayment.Size = New System.Drawing.Size(139, 16)
        Me.lblEndNewMonthlyPayment.TabIndex = 0
        Me.lblEndNewMonthlyPayment.Text = "New Monthly Payment"
        '
        'grpEndPremium
        '
        Me.grpEndPremium.Controls.Add(Me.lblEndProratedPremiumChange)
        Me.grpEndPremium.Controls.Add(Me.lblEndPremiumChange)
        Me.grpEndPremium.Controls.Add(Me.Label32)
        Me.grpEndPremium.Controls.Add(Me.Label30)
        Me.grpEndPremium.Controls.Add(Me.txtEndProratedPremiumChange)
        Me.grpEndPremium.Controls.Add(Me.txtEndPremiumChange)
        Me.grpEndPremium.ForeColor = System.Drawing.Color.Black
        Me.grpEndPremium.Location = New System.Drawing.Point(7, 372)
        Me.grpEndPremium.Name = "grpEndPremium"
        Me.grpEndPremium.Size = New System.Drawing.Size(230, 71)
        Me.grpEndPremium.TabIndex = 7
        Me.grpEndPremium.TabStop = False
        Me.grpEndPremium.Text = "Premium"
        '
        'lblEndProratedPremiumChange
        '
        Me.lblEndProratedPremiumChange.AutoSize = True
        Me.lblEndProratedPremiumChange.Location = New System.Drawing.Point(12, 46)
        Me.lblEndProratedPremiumChange.Name = "lblEndProratedPremiumChange"
        Me.lblEndProratedPremiumChange.Size = New System.Drawing.Size(105, 16)
        Me.lblEndProratedPremiumChange.TabIndex = 14
        Me.lblEndProratedPremiumChange.Text = "Prorated Change"
        '
        'lblEndPremiumChange
        '
        Me.lblEndPremiumChange.AutoSize = True
        Me.lblEndPremiumChange.Location = New System.Drawing.Point(12, 22)
        Me.lblEndPremiumChange.Name = "lblEndPremiumChange"
        Me.lblEndPremiumChange.Size = New System.Drawing.Size(52, 16)
        Me.lblEndPremiumChange.TabIndex = 13
        Me.lblEndPremiumChange.Text = "Change"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.Label32.Location = New System.Drawing.Point(123, 46)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(15, 16)
        Me.Label32.TabIndex = 12
        Me.Label32.Text = "$"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.Label30.Location = New System.Drawing.Point(123, 22)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(15, 16)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "$"
        '
        'txtEndProratedPremiumChange
        '
        Me.txtEndProratedPremiumChange.Location = New System.Drawing.Point(138, 43)
        Me.txtEndProratedPremiumChange.Name = "txtEndProratedPremiumChange"
        Me.txtEndProratedPremiumChange.Size = New System.Drawing.Size(86, 22)
        Me.txtEndProratedPremiumChange.TabIndex = 3
        Me.txtEndProratedPremiumChange.Text = "0.00"
        Me.txtEndProratedPremiumChange.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtEndPremiumChange
        '
        Me.txtEndPremiumChange.Location = New System.Drawing.Point(138, 19)
        Me.txtEndPremiumChange.Name = "txtEndPremiumChange"
        Me.txtEndPremiumChange.Size = New System.Drawing.Size(86, 22)
        Me.txtEndPremiumChange.TabIndex = 2
        Me.txtEndPremiumChange.Text = "0.00"
        Me.txtEndPremiumChange.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pnlLightBox
        '
        Me.pnlLightBox.BackColor = System.Drawing.Color.DimGray
        Me.pnlLightBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pnlLightBox.Controls.Add(Me.pnlCommissionChooser)
        Me.pnlLightBox.Controls.Add(Me.pnlRecordLockWarning)
        Me.pnlLightBox.Controls.Add(Me.pnlRecordLockExpired)
        Me.pnlLightBox.Controls.Add(Me.pnlEndorsementManager)
        Me.pnlLightBox.Location = New System.Drawing.Point(0, 0)
        Me.pnlLightBox.Name = "pnlLightBox"
        Me.pnlLightBox.Size = New System.Drawing.Size(752, 566)
        Me.pnlLightBox.TabIndex = 0
        Me.pnlLightBox.Visible = False
        '
        'pnlCommissionChooser
        '
        Me.pnlCommissionChooser.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlCommissionChooser.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCommissionChooser.Controls.Add(Me.btnCCOK)
        Me.pnlCommissionChooser.Controls.Add(Me.rgvCommissions)
        Me.pnlCommissionChooser.Controls.Add(Me.btnCCRefresh)
        Me.pnlCommissionChooser.Controls.Add(Me.btnCCCancel)
        Me.pnlCommissionChooser.Controls.Add(Me.lblCCX)
        Me.pnlCommissionChooser.Controls.Add(Me.lblCCTitle)
        Me.pnlCommissionChooser.Controls.Add(Me.lblCCBottomBox)
        Me.pnlCommissionChooser.Location = New System.Drawing.Point(0, 10000)
        Me.pnlCommissionChooser.Name = "pnlCommissionChooser"
        Me.pnlCommissionChooser.Size = New System.Drawing.Size(502, 261)
        Me.pnlCommissionChooser.TabIndex = 3
        Me.pnlCommissionChooser.Tag = "btnCCOK"
        Me.pnlCommissionChooser.Visible = False
        '
        'btnCCOK
        '
        Me.btnCCOK.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnCCOK.BackColor = System.Drawing.SystemColors.Control
        Me.btnCCOK.Location = New System.Drawing.Point(357, 228)
        Me.btnCCOK.Name = "btnCCOK"
        Me.btnCCOK.Size = New System.Drawing.Size(67, 30)
        Me.btnCCOK.TabIndex = 16
        Me.btnCCOK.Text = "OK"
        Me.btnCCOK.UseVisualStyleBackColor = True
        '
        'rgvCommissions
        '
        Me.rgvCommissions.BackColor = System.Drawing.Color.WhiteSmoke
        Me.rgvCommissions.Cursor = System.Windows.Forms.Cursors.Default
        Me.rgvCommissions.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.rgvCommissions.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rgvCommissions.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rgvCommissions.Location = New System.Drawing.Point(3, 23)
        '
        'rgvCommissions.MasterGridViewTemplate
        '
        Me.rgvCommissions.MasterGridViewTemplate.AllowAddNewRow = False
        Me.rgvCommissions.MasterGridViewTemplate.AllowCellContextMenu = False
        Me.rgvCommissions.MasterGridViewTemplate.AllowColumnChooser = False
        Me.rgvCommissions.MasterGridViewTemplate.AllowColumnHeaderContextMenu = False
        Me.rgvCommissions.MasterGridViewTemplate.AllowDeleteRow = False
        Me.rgvCommissions.MasterGridViewTemplate.AllowDragToGroup = False
        Me.rgvCommissions.MasterGridViewTemplate.AllowEditRow = False
        Me.rgvCommissions.MasterGridViewTemplate.AllowRowResize = False
        GridViewTextBoxColumn58.FieldAlias = "Description"
        GridViewTextBoxColumn58.FieldName = "Description"
        GridViewTextBoxColumn58.HeaderText = "Description"
        GridViewTextBoxColumn58.UniqueName = "Description"
        GridViewTextBoxColumn58.Width = 309
        GridViewDecimalColumn9.DataType = GetType(Decimal)
        GridViewDecimalColumn9.FieldAlias = "column1"
        GridViewDecimalColumn9.FieldName = "New"
        GridViewDecimalColumn9.FormatString = "{0:P2}"
        GridViewDecimalColumn9.HeaderText = "New %"
        GridViewDecimalColumn9.ShowUpDownButtons = False
        GridViewDecimalColumn9.UniqueName = "New"
        GridViewDecimalColumn9.Width = 80
        GridViewDecimalColumn10.DataType = GetType(Decimal)
        GridViewDecimalColumn10.FieldAlias = "column1"
        GridViewDecimalColumn10.FieldName = "Renew"
        GridViewDecimalColumn10.FormatString = "{0:P2}"
        GridViewDecimalColumn10.HeaderText = "Renew %"
        GridViewDecimalColumn10.ShowUpDownButtons = False
        GridViewDecimalColumn10.UniqueName = "Renew"
        GridViewDecimalColumn10.Width = 80
        Me.rgvCommissions.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn58)
        Me.rgvCommissions.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn9)
        Me.rgvCommissions.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn10)
        Me.rgvCommissions.MasterGridViewTemplate.EnableFiltering = True
        Me.rgvCommissions.MasterGridViewTemplate.EnableGrouping = False
        Me.rgvCommissions.MasterGridViewTemplate.ShowRowHeaderColumn = False
        Me.rgvCommissions.Name = "rgvCommissions"
        Me.rgvCommissions.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.rgvCommissions.ReadOnly = True
        Me.rgvCommissions.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rgvCommissions.RootElement.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.rgvCommissions.ShowGroupPanel = False
        Me.rgvCommissions.Size = New System.Drawing.Size(494, 199)
        Me.rgvCommissions.TabIndex = 20
        Me.rgvCommissions.Text = "radGridViewPreview"
        '
        'btnCCCancel
        '
        Me.btnCCCancel.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnCCCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnCCCancel.Location = New System.Drawing.Point(430, 228)
        Me.btnCCCancel.Name = "btnCCCancel"
        Me.btnCCCancel.Size = New System.Drawing.Size(67, 30)
        Me.btnCCCancel.TabIndex = 17
        Me.btnCCCancel.Text = "Cancel"
        Me.btnCCCancel.UseVisualStyleBackColor = True
        '
        'lblCCTitle
        '
        Me.lblCCTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCCTitle.BackColor = System.Drawing.Color.White
        Me.lblCCTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCCTitle.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.lblCCTitle.Location = New System.Drawing.Point(-1, -1)
        Me.lblCCTitle.Name = "lblCCTitle"
        Me.lblCCTitle.Size = New System.Drawing.Size(502, 21)
        Me.lblCCTitle.TabIndex = 13
        Me.lblCCTitle.Text = "Choose a Commission Plan"
    End Sub

End Class
