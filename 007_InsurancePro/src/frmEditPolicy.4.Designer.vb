Partial Class frmEditPolicy
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        Me.cboDrvSR22Reason.Size = New System.Drawing.Size(145, 22)
        Me.cboDrvSR22Reason.TabIndex = 7
        Me.txtDrvSR22CaseNumber.Location = New System.Drawing.Point(9, 135)
        Me.txtDrvSR22CaseNumber.Name = "txtDrvSR22CaseNumber"
        Me.txtDrvSR22CaseNumber.Size = New System.Drawing.Size(145, 22)
        Me.txtDrvSR22CaseNumber.TabIndex = 5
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
        Me.cboDrvSR22State.TabIndex = 3
        Me.dtpDrvSR22Date.CustomFormat = "MM/dd/yyyy"
        Me.dtpDrvSR22Date.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDrvSR22Date.Location = New System.Drawing.Point(9, 49)
        Me.dtpDrvSR22Date.MaxDate = New Date(2079, 6, 6, 0, 0, 0, 0)
        Me.dtpDrvSR22Date.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dtpDrvSR22Date.Name = "dtpDrvSR22Date"
        Me.dtpDrvSR22Date.Size = New System.Drawing.Size(104, 22)
        Me.dtpDrvSR22Date.TabIndex = 1
        Me.pnlDriverList.Controls.Add(Me.lstDrivers)
        Me.pnlDriverList.Controls.Add(Me.pnlDriverListButtons)
        Me.pnlDriverList.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlDriverList.Location = New System.Drawing.Point(3, 3)
        Me.pnlDriverList.Name = "pnlDriverList"
        Me.pnlDriverList.Size = New System.Drawing.Size(181, 362)
        Me.pnlDriverList.TabIndex = 0
        Me.lstDrivers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstDrivers.FormattingEnabled = True
        Me.lstDrivers.ItemHeight = 15
        Me.lstDrivers.Location = New System.Drawing.Point(0, 0)
        Me.lstDrivers.Name = "lstDrivers"
        Me.lstDrivers.Size = New System.Drawing.Size(181, 332)
        Me.lstDrivers.TabIndex = 0
        Me.pnlDriverListButtons.Controls.Add(Me.btnDrvRemove)
        Me.pnlDriverListButtons.Controls.Add(Me.btnDrvAdd)
        Me.pnlDriverListButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlDriverListButtons.Location = New System.Drawing.Point(0, 332)
        Me.pnlDriverListButtons.Name = "pnlDriverListButtons"
        Me.pnlDriverListButtons.Size = New System.Drawing.Size(181, 30)
        Me.pnlDriverListButtons.TabIndex = 1
        Me.btnDrvRemove.BackColor = System.Drawing.SystemColors.Control
        Me.btnDrvRemove.Location = New System.Drawing.Point(94, 1)
        Me.btnDrvRemove.Name = "btnDrvRemove"
        Me.btnDrvRemove.Size = New System.Drawing.Size(75, 28)
        Me.btnDrvRemove.TabIndex = 1
        Me.btnDrvRemove.Text = "&Remove"
        Me.MainToolTip.SetToolTip(Me.btnDrvRemove, "Click here to Remove the currently selected Driver from this Policy.")
        Me.btnDrvRemove.UseVisualStyleBackColor = True
        Me.btnDrvAdd.BackColor = System.Drawing.SystemColors.Control
        Me.btnDrvAdd.Location = New System.Drawing.Point(11, 1)
        Me.btnDrvAdd.Name = "btnDrvAdd"
        Me.btnDrvAdd.Size = New System.Drawing.Size(75, 28)
        Me.btnDrvAdd.TabIndex = 0
        Me.btnDrvAdd.Text = "&Add"
        Me.MainToolTip.SetToolTip(Me.btnDrvAdd, "Click here to Add a Driver to this Policy.")
        Me.btnDrvAdd.UseVisualStyleBackColor = True
        Me.tabOwners.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabOwners.Controls.Add(Me.pnlOwner)
        Me.tabOwners.Controls.Add(Me.pnlOwnerList)
        Me.tabOwners.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.tabOwners.Location = New System.Drawing.Point(4, 24)
        Me.tabOwners.Name = "tabOwners"
        Me.tabOwners.Padding = New System.Windows.Forms.Padding(3)
        Me.tabOwners.Size = New System.Drawing.Size(752, 370)
        Me.tabOwners.TabIndex = 7
        Me.tabOwners.Text = "Owners"
        Me.tabOwners.UseVisualStyleBackColor = True
        Me.pnlOwner.Controls.Add(Me.txtOwnOccIndustry)
        Me.pnlOwner.Controls.Add(Me.Label54)
        Me.pnlOwner.Controls.Add(Me.txtOwnOccup)
        Me.pnlOwner.Controls.Add(Me.Label55)
        Me.pnlOwner.Controls.Add(Me.cboOwnEdLevel)
        Me.pnlOwner.Controls.Add(Me.Label56)
        Me.pnlOwner.Controls.Add(Me.txtOwnCellPhone)
        Me.pnlOwner.Controls.Add(Me.lblOtherCell)
        Me.pnlOwner.Controls.Add(Me.btnHO_drLicense)
        Me.pnlOwner.Controls.Add(Me.btnHO_SSN)
        Me.pnlOwner.Controls.Add(Me.lblOwnInstructions)
        Me.pnlOwner.Controls.Add(Me.txtOwnSSN)
        Me.pnlOwner.Controls.Add(Me.txtOwnDriverLicense)
        Me.pnlOwner.Controls.Add(Me.lblOwnDriverLicense)
        Me.pnlOwner.Controls.Add(Me.lblOwnSSN)
        Me.pnlOwner.Controls.Add(Me.txtOwnAge)
        Me.pnlOwner.Controls.Add(Me.lblOwnAge)
        Me.pnlOwner.Controls.Add(Me.cboOwnGender)
        Me.pnlOwner.Controls.Add(Me.lblOwnGender)
        Me.pnlOwner.Controls.Add(Me.dtpOwnDateOfBirth)
        Me.pnlOwner.Controls.Add(Me.lblOwnDateOfBirth)
        Me.pnlOwner.Controls.Add(Me.txtOwnLastName)
        Me.pnlOwner.Controls.Add(Me.lblOwnLastName)
        Me.pnlOwner.Controls.Add(Me.txtOwnFirstName)
        Me.pnlOwner.Controls.Add(Me.lblOwnFirstName)
        Me.pnlOwner.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlOwner.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.pnlOwner.Location = New System.Drawing.Point(184, 3)
        Me.pnlOwner.Name = "pnlOwner"
        Me.pnlOwner.Size = New System.Drawing.Size(563, 362)
        Me.pnlOwner.TabIndex = 0
        Me.txtOwnOccIndustry.Location = New System.Drawing.Point(373, 254)
        Me.txtOwnOccIndustry.Name = "txtOwnOccIndustry"
        Me.txtOwnOccIndustry.Size = New System.Drawing.Size(159, 22)
        Me.txtOwnOccIndustry.TabIndex = 43
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(369, 234)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(54, 16)
        Me.Label54.TabIndex = 42
        Me.Label54.Text = "Industry"
        Me.txtOwnOccup.Location = New System.Drawing.Point(195, 254)
        Me.txtOwnOccup.Name = "txtOwnOccup"
        Me.txtOwnOccup.Size = New System.Drawing.Size(129, 22)
        Me.txtOwnOccup.TabIndex = 41
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(191, 234)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(74, 16)
        Me.Label55.TabIndex = 40
        Me.Label55.Text = "Occupation"
        Me.cboOwnEdLevel.FormattingEnabled = True
        Me.cboOwnEdLevel.Location = New System.Drawing.Point(16, 253)
        Me.cboOwnEdLevel.Name = "cboOwnEdLevel"
        Me.cboOwnEdLevel.Size = New System.Drawing.Size(173, 23)
        Me.cboOwnEdLevel.TabIndex = 39
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(12, 234)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(99, 16)
        Me.Label56.TabIndex = 38
        Me.Label56.Text = "Education Level"
        Me.txtOwnCellPhone.HidePromptOnLeave = True
        Me.txtOwnCellPhone.Location = New System.Drawing.Point(15, 207)
        Me.txtOwnCellPhone.Mask = "(999)000-0000"
        Me.txtOwnCellPhone.Name = "txtOwnCellPhone"
        Me.txtOwnCellPhone.Size = New System.Drawing.Size(100, 22)
        Me.txtOwnCellPhone.TabIndex = 33
        Me.MainToolTip.SetToolTip(Me.txtOwnCellPhone, "Cell Phone Number")
        Me.lblOtherCell.AutoSize = True
        Me.lblOtherCell.Location = New System.Drawing.Point(13, 188)
        Me.lblOtherCell.Name = "lblOtherCell"
        Me.lblOtherCell.Size = New System.Drawing.Size(71, 16)
        Me.lblOtherCell.TabIndex = 32
        Me.lblOtherCell.Text = "Cell Phone"
        Me.btnHO_drLicense.Location = New System.Drawing.Point(187, 161)
        Me.btnHO_drLicense.Name = "btnHO_drLicense"
        Me.btnHO_drLicense.Size = New System.Drawing.Size(56, 23)
        Me.btnHO_drLicense.TabIndex = 30
        Me.btnHO_drLicense.Text = "Show"
        Me.btnHO_drLicense.UseVisualStyleBackColor = True
        Me.btnHO_SSN.Location = New System.Drawing.Point(477, 59)
        Me.btnHO_SSN.Name = "btnHO_SSN"
        Me.btnHO_SSN.Size = New System.Drawing.Size(56, 23)
        Me.btnHO_SSN.TabIndex = 29
        Me.btnHO_SSN.Text = "Show"
        Me.btnHO_SSN.UseVisualStyleBackColor = True
        Me.lblOwnInstructions.AutoSize = True
        Me.lblOwnInstructions.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.lblOwnInstructions.Location = New System.Drawing.Point(12, 15)
        Me.lblOwnInstructions.Name = "lblOwnInstructions"
        Me.lblOwnInstructions.Size = New System.Drawing.Size(332, 16)
        Me.lblOwnInstructions.TabIndex = 0
        Me.lblOwnInstructions.Text = "Select an Owner from the list to Edit its information"
        Me.txtOwnSSN.HidePromptOnLeave = True
        Me.txtOwnSSN.Location = New System.Drawing.Point(373, 60)
        Me.txtOwnSSN.Mask = "000-00-0000"
        Me.txtOwnSSN.Name = "txtOwnSSN"
        Me.txtOwnSSN.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtOwnSSN.Size = New System.Drawing.Size(100, 22)
        Me.txtOwnSSN.TabIndex = 6
        Me.MainToolTip.SetToolTip(Me.txtOwnSSN, "Social Security Number")
        Me.txtOwnDriverLicense.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtOwnDriverLicense.Location = New System.Drawing.Point(16, 162)
        Me.txtOwnDriverLicense.MaxLength = 15
        Me.txtOwnDriverLicense.Name = "txtOwnDriverLicense"
        Me.txtOwnDriverLicense.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtOwnDriverLicense.Size = New System.Drawing.Size(167, 22)
        Me.txtOwnDriverLicense.TabIndex = 14
        Me.MainToolTip.SetToolTip(Me.txtOwnDriverLicense, "Drivers License Number")
        Me.lblOwnDriverLicense.AutoSize = True
        Me.lblOwnDriverLicense.Location = New System.Drawing.Point(12, 143)
        Me.lblOwnDriverLicense.Name = "lblOwnDriverLicense"
        Me.lblOwnDriverLicense.Size = New System.Drawing.Size(89, 16)
        Me.lblOwnDriverLicense.TabIndex = 13
        Me.lblOwnDriverLicense.Text = "Driver License"
        Me.lblOwnSSN.AutoSize = True
        Me.lblOwnSSN.Location = New System.Drawing.Point(369, 41)
        Me.lblOwnSSN.Name = "lblOwnSSN"
        Me.lblOwnSSN.Size = New System.Drawing.Size(35, 16)
        Me.lblOwnSSN.TabIndex = 5
        Me.lblOwnSSN.Text = "SSN"
        Me.txtOwnAge.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtOwnAge.Location = New System.Drawing.Point(132, 110)
        Me.txtOwnAge.Name = "txtOwnAge"
        Me.txtOwnAge.ReadOnly = True
        Me.txtOwnAge.Size = New System.Drawing.Size(45, 22)
        Me.txtOwnAge.TabIndex = 10
        Me.txtOwnAge.TabStop = False
        Me.lblOwnAge.AutoSize = True
        Me.lblOwnAge.Location = New System.Drawing.Point(128, 91)
        Me.lblOwnAge.Name = "lblOwnAge"
        Me.lblOwnAge.Size = New System.Drawing.Size(31, 16)
        Me.lblOwnAge.TabIndex = 9
        Me.lblOwnAge.Text = "Age"
        Me.cboOwnGender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOwnGender.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboOwnGender.FormattingEnabled = True
        Me.cboOwnGender.Items.AddRange(New Object() {"Male", "Female"})
        Me.cboOwnGender.Location = New System.Drawing.Point(194, 110)
        Me.cboOwnGender.Name = "cboOwnGender"
        Me.cboOwnGender.Size = New System.Drawing.Size(105, 22)
        Me.cboOwnGender.TabIndex = 12
        Me.lblOwnGender.AutoSize = True
        Me.lblOwnGender.Location = New System.Drawing.Point(190, 91)
        Me.lblOwnGender.Name = "lblOwnGender"
        Me.lblOwnGender.Size = New System.Drawing.Size(50, 16)
        Me.lblOwnGender.TabIndex = 11
        Me.lblOwnGender.Text = "Gender"
        Me.dtpOwnDateOfBirth.CustomFormat = "MM/dd/yyyy"
        Me.dtpOwnDateOfBirth.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpOwnDateOfBirth.Location = New System.Drawing.Point(16, 110)
        Me.dtpOwnDateOfBirth.MaxDate = New Date(2079, 6, 6, 0, 0, 0, 0)
        Me.dtpOwnDateOfBirth.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dtpOwnDateOfBirth.Name = "dtpOwnDateOfBirth"
        Me.dtpOwnDateOfBirth.Size = New System.Drawing.Size(104, 22)
        Me.dtpOwnDateOfBirth.TabIndex = 8
        Me.lblOwnDateOfBirth.AutoSize = True
        Me.lblOwnDateOfBirth.Location = New System.Drawing.Point(12, 91)
        Me.lblOwnDateOfBirth.Name = "lblOwnDateOfBirth"
        Me.lblOwnDateOfBirth.Size = New System.Drawing.Size(80, 16)
        Me.lblOwnDateOfBirth.TabIndex = 7
        Me.lblOwnDateOfBirth.Text = "Date of Birth"
        Me.txtOwnLastName.Location = New System.Drawing.Point(195, 60)
        Me.txtOwnLastName.MaxLength = 50
        Me.txtOwnLastName.Name = "txtOwnLastName"
        Me.txtOwnLastName.Size = New System.Drawing.Size(167, 22)
        Me.txtOwnLastName.TabIndex = 4
        Me.lblOwnLastName.AutoSize = True
        Me.lblOwnLastName.Location = New System.Drawing.Point(191, 41)
        Me.lblOwnLastName.Name = "lblOwnLastName"
        Me.lblOwnLastName.Size = New System.Drawing.Size(71, 16)
        Me.lblOwnLastName.TabIndex = 3
        Me.lblOwnLastName.Text = "Last Name"
        Me.txtOwnFirstName.Location = New System.Drawing.Point(16, 60)
        Me.txtOwnFirstName.MaxLength = 50
        Me.txtOwnFirstName.Name = "txtOwnFirstName"
        Me.txtOwnFirstName.Size = New System.Drawing.Size(167, 22)
        Me.txtOwnFirstName.TabIndex = 2
        Me.lblOwnFirstName.AutoSize = True
        Me.lblOwnFirstName.Location = New System.Drawing.Point(12, 41)
        Me.lblOwnFirstName.Name = "lblOwnFirstName"
        Me.lblOwnFirstName.Size = New System.Drawing.Size(72, 16)
        Me.lblOwnFirstName.TabIndex = 1
        Me.lblOwnFirstName.Text = "First Name"
        Me.pnlOwnerList.Controls.Add(Me.btnOwnRemove)
        Me.pnlOwnerList.Controls.Add(Me.btnOwnAdd)
        Me.pnlOwnerList.Controls.Add(Me.lstOwners)
        Me.pnlOwnerList.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlOwnerList.Location = New System.Drawing.Point(3, 3)
        Me.pnlOwnerList.Name = "pnlOwnerList"
        Me.pnlOwnerList.Size = New System.Drawing.Size(181, 362)
        Me.pnlOwnerList.TabIndex = 0
        Me.btnOwnRemove.BackColor = System.Drawing.SystemColors.Control
        Me.btnOwnRemove.Location = New System.Drawing.Point(96, 325)
        Me.btnOwnRemove.Name = "btnOwnRemove"
        Me.btnOwnRemove.Size = New System.Drawing.Size(75, 28)
        Me.btnOwnRemove.TabIndex = 3
        Me.btnOwnRemove.Text = "&Remove"
        Me.MainToolTip.SetToolTip(Me.btnOwnRemove, "Click here to Remove the currently selected Person from this Policy.")
        Me.btnOwnRemove.UseVisualStyleBackColor = True
        Me.btnOwnAdd.BackColor = System.Drawing.SystemColors.Control
        Me.btnOwnAdd.Location = New System.Drawing.Point(13, 325)
        Me.btnOwnAdd.Name = "btnOwnAdd"
        Me.btnOwnAdd.Size = New System.Drawing.Size(75, 28)
        Me.btnOwnAdd.TabIndex = 2
        Me.btnOwnAdd.Text = "&Add"
        Me.MainToolTip.SetToolTip(Me.btnOwnAdd, "Click here to Add a Person to this Policy.")
        Me.btnOwnAdd.UseVisualStyleBackColor = True
        Me.lstOwners.FormattingEnabled = True
        Me.lstOwners.ItemHeight = 15
        Me.lstOwners.Location = New System.Drawing.Point(0, 0)
        Me.lstOwners.Name = "lstOwners"
        Me.lstOwners.Size = New System.Drawing.Size(181, 319)
        Me.lstOwners.TabIndex = 0
        Me.tabContactInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabContactInfo.Controls.Add(Me.txtConInfoOccIndustry)
        Me.tabContactInfo.Controls.Add(Me.Label57)
        Me.tabContactInfo.Controls.Add(Me.txtConInfoOccup)
        Me.tabContactInfo.Controls.Add(Me.Label58)
        Me.tabContactInfo.Controls.Add(Me.cboConInfoEdLevel)
        Me.tabContactInfo.Controls.Add(Me.Label59)
        Me.tabContactInfo.Controls.Add(Me.txtConInfoCellPhone)
        Me.tabContactInfo.Controls.Add(Me.Label49)
        Me.tabContactInfo.Controls.Add(Me.btnConInfoDriverLicense)
        Me.tabContactInfo.Controls.Add(Me.btnContactSSN)
        Me.tabContactInfo.Controls.Add(Me.txtConInfoSSN)
        Me.tabContactInfo.Controls.Add(Me.txtConInfoDriverLicense)
        Me.tabContactInfo.Controls.Add(Me.Label29)
        Me.tabContactInfo.Controls.Add(Me.Label35)
        Me.tabContactInfo.Controls.Add(Me.txtConInfoAge)
        Me.tabContactInfo.Controls.Add(Me.Label36)
        Me.tabContactInfo.Controls.Add(Me.cboConInfoGender)
        Me.tabContactInfo.Controls.Add(Me.Label37)
        Me.tabContactInfo.Controls.Add(Me.dtpConInfoDOB)
        Me.tabContactInfo.Controls.Add(Me.Label38)
        Me.tabContactInfo.Controls.Add(Me.txtConInfoLastName)
        Me.tabContactInfo.Controls.Add(Me.Label39)
        Me.tabContactInfo.Controls.Add(Me.txtConInfoFirstName)
        Me.tabContactInfo.Controls.Add(Me.Label40)
        Me.tabContactInfo.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.tabContactInfo.Location = New System.Drawing.Point(4, 24)
        Me.tabContactInfo.Name = "tabContactInfo"
        Me.tabContactInfo.Padding = New System.Windows.Forms.Padding(3)
        Me.tabContactInfo.Size = New System.Drawing.Size(752, 370)
        Me.tabContactInfo.TabIndex = 15
        Me.tabContactInfo.Text = "Contact Info"
        Me.tabContactInfo.UseVisualStyleBackColor = True
        Me.txtConInfoOccIndustry.Location = New System.Drawing.Point(506, 217)
        Me.txtConInfoOccIndustry.Name = "txtConInfoOccIndustry"
        Me.txtConInfoOccIndustry.Size = New System.Drawing.Size(159, 22)
        Me.txtConInfoOccIndustry.TabIndex = 49
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(502, 198)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(54, 16)
        Me.Label57.TabIndex = 48
        Me.Label57.Text = "Industry"
        Me.txtConInfoOccup.Location = New System.Drawing.Point(328, 217)
        Me.txtConInfoOccup.Name = "txtConInfoOccup"
        Me.txtConInfoOccup.Size = New System.Drawing.Size(129, 22)
        Me.txtConInfoOccup.TabIndex = 47
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(324, 198)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(74, 16)
        Me.Label58.TabIndex = 46
        Me.Label58.Text = "Occupation"
        Me.cboConInfoEdLevel.FormattingEnabled = True
        Me.cboConInfoEdLevel.Location = New System.Drawing.Point(149, 216)
        Me.cboConInfoEdLevel.Name = "cboConInfoEdLevel"
        Me.cboConInfoEdLevel.Size = New System.Drawing.Size(173, 23)
        Me.cboConInfoEdLevel.TabIndex = 45
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(145, 198)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(99, 16)
        Me.Label59.TabIndex = 44
        Me.Label59.Text = "Education Level"
        Me.txtConInfoCellPhone.HidePromptOnLeave = True
        Me.txtConInfoCellPhone.Location = New System.Drawing.Point(147, 171)
        Me.txtConInfoCellPhone.Mask = "(999)000-0000"
        Me.txtConInfoCellPhone.Name = "txtConInfoCellPhone"
        Me.txtConInfoCellPhone.Size = New System.Drawing.Size(100, 22)
        Me.txtConInfoCellPhone.TabIndex = 35
        Me.MainToolTip.SetToolTip(Me.txtConInfoCellPhone, "Cell Phone Number")
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(145, 152)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(137, 16)
        Me.Label49.TabIndex = 34
        Me.Label49.Text = "Secondary Cell Phone"
        Me.btnConInfoDriverLicense.Location = New System.Drawing.Point(322, 120)
        Me.btnConInfoDriverLicense.Name = "btnConInfoDriverLicense"
        Me.btnConInfoDriverLicense.Size = New System.Drawing.Size(59, 23)
        Me.btnConInfoDriverLicense.TabIndex = 31
        Me.btnConInfoDriverLicense.Text = "Show"
        Me.btnConInfoDriverLicense.UseVisualStyleBackColor = True
        Me.btnContactSSN.Location = New System.Drawing.Point(609, 26)
        Me.btnContactSSN.Name = "btnContactSSN"
        Me.btnContactSSN.Size = New System.Drawing.Size(59, 23)
        Me.btnContactSSN.TabIndex = 29
        Me.btnContactSSN.Text = "Show"
        Me.btnContactSSN.UseVisualStyleBackColor = True
        Me.txtConInfoSSN.HidePromptOnLeave = True
        Me.txtConInfoSSN.Location = New System.Drawing.Point(506, 26)
        Me.txtConInfoSSN.Mask = "000-00-0000"
        Me.txtConInfoSSN.Name = "txtConInfoSSN"
        Me.txtConInfoSSN.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtConInfoSSN.Size = New System.Drawing.Size(100, 22)
        Me.txtConInfoSSN.TabIndex = 20
        Me.MainToolTip.SetToolTip(Me.txtConInfoSSN, "Social Security Number")
        Me.txtConInfoDriverLicense.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtConInfoDriverLicense.Location = New System.Drawing.Point(149, 121)
        Me.txtConInfoDriverLicense.MaxLength = 15
        Me.txtConInfoDriverLicense.Name = "txtConInfoDriverLicense"
        Me.txtConInfoDriverLicense.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtConInfoDriverLicense.Size = New System.Drawing.Size(167, 22)
        Me.txtConInfoDriverLicense.TabIndex = 28
        Me.MainToolTip.SetToolTip(Me.txtConInfoDriverLicense, "Drivers License Number")
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(145, 102)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(89, 16)
        Me.Label29.TabIndex = 27
        Me.Label29.Text = "Driver License"
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(502, 7)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(35, 16)
        Me.Label35.TabIndex = 19
        Me.Label35.Text = "SSN"
        Me.txtConInfoAge.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtConInfoAge.Location = New System.Drawing.Point(265, 76)
        Me.txtConInfoAge.Name = "txtConInfoAge"
        Me.txtConInfoAge.ReadOnly = True
        Me.txtConInfoAge.Size = New System.Drawing.Size(45, 22)
        Me.txtConInfoAge.TabIndex = 24
        Me.txtConInfoAge.TabStop = False
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(261, 57)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(31, 16)
        Me.Label36.TabIndex = 23
        Me.Label36.Text = "Age"
        Me.cboConInfoGender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboConInfoGender.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboConInfoGender.FormattingEnabled = True
        Me.cboConInfoGender.Items.AddRange(New Object() {"Male", "Female"})
        Me.cboConInfoGender.Location = New System.Drawing.Point(328, 75)
        Me.cboConInfoGender.Name = "cboConInfoGender"
        Me.cboConInfoGender.Size = New System.Drawing.Size(105, 22)
        Me.cboConInfoGender.TabIndex = 26
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(324, 56)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(50, 16)
        Me.Label37.TabIndex = 25
        Me.Label37.Text = "Gender"
        Me.dtpConInfoDOB.CustomFormat = "MM/dd/yyyy"
        Me.dtpConInfoDOB.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpConInfoDOB.Location = New System.Drawing.Point(149, 76)
        Me.dtpConInfoDOB.MaxDate = New Date(2079, 6, 6, 0, 0, 0, 0)
        Me.dtpConInfoDOB.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dtpConInfoDOB.Name = "dtpConInfoDOB"
        Me.dtpConInfoDOB.Size = New System.Drawing.Size(104, 22)
        Me.dtpConInfoDOB.TabIndex = 22
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(145, 57)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(80, 16)
        Me.Label38.TabIndex = 21
        Me.Label38.Text = "Date of Birth"
        Me.txtConInfoLastName.Location = New System.Drawing.Point(328, 26)
        Me.txtConInfoLastName.MaxLength = 50
        Me.txtConInfoLastName.Name = "txtConInfoLastName"
        Me.txtConInfoLastName.Size = New System.Drawing.Size(167, 22)
        Me.txtConInfoLastName.TabIndex = 18
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(324, 7)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(71, 16)
        Me.Label39.TabIndex = 17
        Me.Label39.Text = "Last Name"
        Me.txtConInfoFirstName.Location = New System.Drawing.Point(149, 26)
        Me.txtConInfoFirstName.MaxLength = 50
        Me.txtConInfoFirstName.Name = "txtConInfoFirstName"
        Me.txtConInfoFirstName.Size = New System.Drawing.Size(167, 22)
        Me.txtConInfoFirstName.TabIndex = 16
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(145, 7)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(72, 16)
        Me.Label40.TabIndex = 15
        Me.Label40.Text = "First Name"
        Me.tabHousehold.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabHousehold.Controls.Add(Me.pnlPerson)
        Me.tabHousehold.Controls.Add(Me.pnlPersonList)
        Me.tabHousehold.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.tabHousehold.Location = New System.Drawing.Point(4, 24)
        Me.tabHousehold.Name = "tabHousehold"
        Me.tabHousehold.Padding = New System.Windows.Forms.Padding(3)
        Me.tabHousehold.Size = New System.Drawing.Size(752, 370)
        Me.tabHousehold.TabIndex = 13
        Me.tabHousehold.Text = "Household"
        Me.tabHousehold.UseVisualStyleBackColor = True
        Me.pnlPerson.Controls.Add(Me.txtHHOccIndustry)
        Me.pnlPerson.Controls.Add(Me.Label60)
        Me.pnlPerson.Controls.Add(Me.txtHHOccup)
        Me.pnlPerson.Controls.Add(Me.Label61)
        Me.pnlPerson.Controls.Add(Me.cboHHEdLevel)
        Me.pnlPerson.Controls.Add(Me.Label62)
        Me.pnlPerson.Controls.Add(Me.txtHHCellPhone)
        Me.pnlPerson.Controls.Add(Me.Label48)
        Me.pnlPerson.Controls.Add(Me.btnHHDrLicense)
        Me.pnlPerson.Controls.Add(Me.btnHHSSN)
        Me.pnlPerson.Controls.Add(Me.lblHHInstructions)
        Me.pnlPerson.Controls.Add(Me.txtHHSSN)
        Me.pnlPerson.Controls.Add(Me.txtHHDriverLicense)
        Me.pnlPerson.Controls.Add(Me.lblHHDriverLicense)
        Me.pnlPerson.Controls.Add(Me.lblHHSSN)
        Me.pnlPerson.Controls.Add(Me.txtHHAge)
        Me.pnlPerson.Controls.Add(Me.lblHHAge)
        Me.pnlPerson.Controls.Add(Me.cboHHGender)
        Me.pnlPerson.Controls.Add(Me.lblHHGender)
        Me.pnlPerson.Controls.Add(Me.dtpHHDateOfBirth)
        Me.pnlPerson.Controls.Add(Me.lblHHDateOfBirth)
        Me.pnlPerson.Controls.Add(Me.txtHHLastName)
        Me.pnlPerson.Controls.Add(Me.lblHHLastName)
        Me.pnlPerson.Controls.Add(Me.txtHHFirstName)
        Me.pnlPerson.Controls.Add(Me.lblHHFirstName)
        Me.pnlPerson.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlPerson.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.pnlPerson.Location = New System.Drawing.Point(184, 3)
        Me.pnlPerson.Name = "pnlPerson"
        Me.pnlPerson.Size = New System.Drawing.Size(563, 362)
        Me.pnlPerson.TabIndex = 0
        Me.txtHHOccIndustry.Location = New System.Drawing.Point(376, 257)
        Me.txtHHOccIndustry.Name = "txtHHOccIndustry"
        Me.txtHHOccIndustry.Size = New System.Drawing.Size(159, 22)
        Me.txtHHOccIndustry.TabIndex = 55
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(372, 238)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(54, 16)
        Me.Label60.TabIndex = 54
        Me.Label60.Text = "Industry"
        Me.txtHHOccup.Location = New System.Drawing.Point(198, 257)
        Me.txtHHOccup.Name = "txtHHOccup"
        Me.txtHHOccup.Size = New System.Drawing.Size(129, 22)
        Me.txtHHOccup.TabIndex = 53
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(194, 238)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(74, 16)
        Me.Label61.TabIndex = 52
        Me.Label61.Text = "Occupation"
        Me.cboHHEdLevel.FormattingEnabled = True
        Me.cboHHEdLevel.Location = New System.Drawing.Point(15, 256)
        Me.cboHHEdLevel.Name = "cboHHEdLevel"
        Me.cboHHEdLevel.Size = New System.Drawing.Size(173, 23)
        Me.cboHHEdLevel.TabIndex = 51
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(13, 238)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(99, 16)
        Me.Label62.TabIndex = 50
        Me.Label62.Text = "Education Level"
        Me.txtHHCellPhone.HidePromptOnLeave = True
        Me.txtHHCellPhone.Location = New System.Drawing.Point(15, 209)
        Me.txtHHCellPhone.Mask = "(999)000-0000"
        Me.txtHHCellPhone.Name = "txtHHCellPhone"
        Me.txtHHCellPhone.Size = New System.Drawing.Size(100, 22)
        Me.txtHHCellPhone.TabIndex = 35
        Me.MainToolTip.SetToolTip(Me.txtHHCellPhone, "Cell Phone Number")
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(13, 190)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(71, 16)
        Me.Label48.TabIndex = 34
        Me.Label48.Text = "Cell Phone"
        Me.btnHHDrLicense.Location = New System.Drawing.Point(185, 158)
        Me.btnHHDrLicense.Name = "btnHHDrLicense"
        Me.btnHHDrLicense.Size = New System.Drawing.Size(56, 23)
        Me.btnHHDrLicense.TabIndex = 31
        Me.btnHHDrLicense.Text = "Show"
        Me.btnHHDrLicense.UseVisualStyleBackColor = True
        Me.btnHHSSN.Location = New System.Drawing.Point(475, 60)
        Me.btnHHSSN.Name = "btnHHSSN"
        Me.btnHHSSN.Size = New System.Drawing.Size(56, 23)
        Me.btnHHSSN.TabIndex = 30
        Me.btnHHSSN.Text = "Show"
        Me.btnHHSSN.UseVisualStyleBackColor = True
        Me.lblHHInstructions.AutoSize = True
        Me.lblHHInstructions.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.lblHHInstructions.Location = New System.Drawing.Point(12, 15)
        Me.lblHHInstructions.Name = "lblHHInstructions"
        Me.lblHHInstructions.Size = New System.Drawing.Size(330, 16)
        Me.lblHHInstructions.TabIndex = 0
        Me.lblHHInstructions.Text = "Select a Person from the list to Edit its information."
        Me.txtHHSSN.HidePromptOnLeave = True
        Me.txtHHSSN.Location = New System.Drawing.Point(373, 60)
        Me.txtHHSSN.Mask = "000-00-0000"
        Me.txtHHSSN.Name = "txtHHSSN"
        Me.txtHHSSN.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtHHSSN.Size = New System.Drawing.Size(100, 22)
        Me.txtHHSSN.TabIndex = 6
        Me.txtHHDriverLicense.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtHHDriverLicense.Location = New System.Drawing.Point(16, 159)
        Me.txtHHDriverLicense.MaxLength = 15
        Me.txtHHDriverLicense.Name = "txtHHDriverLicense"
        Me.txtHHDriverLicense.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtHHDriverLicense.Size = New System.Drawing.Size(167, 22)
        Me.txtHHDriverLicense.TabIndex = 18
        Me.lblHHDriverLicense.AutoSize = True
        Me.lblHHDriverLicense.Location = New System.Drawing.Point(12, 140)
        Me.lblHHDriverLicense.Name = "lblHHDriverLicense"
        Me.lblHHDriverLicense.Size = New System.Drawing.Size(89, 16)
        Me.lblHHDriverLicense.TabIndex = 17
        Me.lblHHDriverLicense.Text = "Driver License"
        Me.lblHHSSN.AutoSize = True
        Me.lblHHSSN.Location = New System.Drawing.Point(369, 41)
        Me.lblHHSSN.Name = "lblHHSSN"
        Me.lblHHSSN.Size = New System.Drawing.Size(35, 16)
        Me.lblHHSSN.TabIndex = 5
        Me.lblHHSSN.Text = "SSN"
        Me.txtHHAge.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtHHAge.Location = New System.Drawing.Point(132, 110)
        Me.txtHHAge.Name = "txtHHAge"
        Me.txtHHAge.ReadOnly = True
        Me.txtHHAge.Size = New System.Drawing.Size(45, 22)
        Me.txtHHAge.TabIndex = 10
        Me.txtHHAge.TabStop = False
        Me.lblHHAge.AutoSize = True
        Me.lblHHAge.Location = New System.Drawing.Point(128, 91)
        Me.lblHHAge.Name = "lblHHAge"
        Me.lblHHAge.Size = New System.Drawing.Size(31, 16)
        Me.lblHHAge.TabIndex = 9
        Me.lblHHAge.Text = "Age"
        Me.cboHHGender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHHGender.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboHHGender.FormattingEnabled = True
        Me.cboHHGender.Items.AddRange(New Object() {"Male", "Female"})
        Me.cboHHGender.Location = New System.Drawing.Point(195, 110)
        Me.cboHHGender.Name = "cboHHGender"
        Me.cboHHGender.Size = New System.Drawing.Size(105, 22)
        Me.cboHHGender.TabIndex = 12
        Me.lblHHGender.AutoSize = True
        Me.lblHHGender.Location = New System.Drawing.Point(191, 91)
        Me.lblHHGender.Name = "lblHHGender"
        Me.lblHHGender.Size = New System.Drawing.Size(50, 16)
        Me.lblHHGender.TabIndex = 11
        Me.lblHHGender.Text = "Gender"
        Me.dtpHHDateOfBirth.CustomFormat = "MM/dd/yyyy"
        Me.dtpHHDateOfBirth.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpHHDateOfBirth.Location = New System.Drawing.Point(16, 110)
        Me.dtpHHDateOfBirth.MaxDate = New Date(2079, 6, 6, 0, 0, 0, 0)
        Me.dtpHHDateOfBirth.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dtpHHDateOfBirth.Name = "dtpHHDateOfBirth"
        Me.dtpHHDateOfBirth.Size = New System.Drawing.Size(104, 22)
        Me.dtpHHDateOfBirth.TabIndex = 8
        Me.lblHHDateOfBirth.AutoSize = True
        Me.lblHHDateOfBirth.Location = New System.Drawing.Point(12, 91)
        Me.lblHHDateOfBirth.Name = "lblHHDateOfBirth"
        Me.lblHHDateOfBirth.Size = New System.Drawing.Size(80, 16)
        Me.lblHHDateOfBirth.TabIndex = 7
        Me.lblHHDateOfBirth.Text = "Date of Birth"
        Me.txtHHLastName.Location = New System.Drawing.Point(195, 60)
        Me.txtHHLastName.MaxLength = 50
        Me.txtHHLastName.Name = "txtHHLastName"
        Me.txtHHLastName.Size = New System.Drawing.Size(167, 22)
        Me.txtHHLastName.TabIndex = 4
        Me.lblHHLastName.AutoSize = True
        Me.lblHHLastName.Location = New System.Drawing.Point(191, 41)
        Me.lblHHLastName.Name = "lblHHLastName"
        Me.lblHHLastName.Size = New System.Drawing.Size(71, 16)
        Me.lblHHLastName.TabIndex = 3
        Me.lblHHLastName.Text = "Last Name"
        Me.txtHHFirstName.Location = New System.Drawing.Point(16, 60)
        Me.txtHHFirstName.MaxLength = 50
        Me.txtHHFirstName.Name = "txtHHFirstName"
        Me.txtHHFirstName.Size = New System.Drawing.Size(167, 22)
        Me.txtHHFirstName.TabIndex = 2
        Me.lblHHFirstName.AutoSize = True
        Me.lblHHFirstName.Location = New System.Drawing.Point(12, 41)
        Me.lblHHFirstName.Name = "lblHHFirstName"
        Me.lblHHFirstName.Size = New System.Drawing.Size(72, 16)
        Me.lblHHFirstName.TabIndex = 1
        Me.lblHHFirstName.Text = "First Name"
        Me.pnlPersonList.Controls.Add(Me.lstPersons)
        Me.pnlPersonList.Controls.Add(Me.pnlPersonListButtons)
        Me.pnlPersonList.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlPersonList.Location = New System.Drawing.Point(3, 3)
        Me.pnlPersonList.Name = "pnlPersonList"
        Me.pnlPersonList.Size = New System.Drawing.Size(181, 362)
        Me.pnlPersonList.TabIndex = 0
        Me.lstPersons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstPersons.FormattingEnabled = True
        Me.lstPersons.ItemHeight = 15
        Me.lstPersons.Location = New System.Drawing.Point(0, 0)
        Me.lstPersons.Name = "lstPersons"
        Me.lstPersons.Size = New System.Drawing.Size(181, 332)
        Me.lstPersons.TabIndex = 0
        Me.pnlPersonListButtons.Controls.Add(Me.btnHHRemove)
        Me.pnlPersonListButtons.Controls.Add(Me.btnHHAdd)
        Me.pnlPersonListButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlPersonListButtons.Location = New System.Drawing.Point(0, 332)
        Me.pnlPersonListButtons.Name = "pnlPersonListButtons"
        Me.pnlPersonListButtons.Size = New System.Drawing.Size(181, 30)
        Me.pnlPersonListButtons.TabIndex = 1
        Me.btnHHRemove.BackColor = System.Drawing.SystemColors.Control
        Me.btnHHRemove.Location = New System.Drawing.Point(94, 1)
        Me.btnHHRemove.Name = "btnHHRemove"
        Me.btnHHRemove.Size = New System.Drawing.Size(75, 28)
        Me.btnHHRemove.TabIndex = 1
        Me.btnHHRemove.Text = "&Remove"
        Me.MainToolTip.SetToolTip(Me.btnHHRemove, "Click here to Remove the currently selected Person from this Policy.")
        Me.btnHHRemove.UseVisualStyleBackColor = True
        Me.btnHHAdd.BackColor = System.Drawing.SystemColors.Control
        Me.btnHHAdd.Location = New System.Drawing.Point(11, 1)
        Me.btnHHAdd.Name = "btnHHAdd"
        Me.btnHHAdd.Size = New System.Drawing.Size(75, 28)
        Me.btnHHAdd.TabIndex = 0
        Me.btnHHAdd.Text = "&Add"
        Me.MainToolTip.SetToolTip(Me.btnHHAdd, "Click here to Add a Person to this Policy.")
        Me.btnHHAdd.UseVisualStyleBackColor = True
        Me.tabCoverage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabCoverage.Controls.Add(Me.cboCovUIMPD)
        Me.tabCoverage.Controls.Add(Me.cboCovUIMBI)
        Me.tabCoverage.Controls.Add(Me.Label44)
        Me.tabCoverage.Controls.Add(Me.lblUIMBI)
        Me.tabCoverage.Controls.Add(Me.lblCovInstructions)
        Me.tabCoverage.Controls.Add(Me.chkNonOwnerPolicy)
        Me.tabCoverage.Controls.Add(Me.lblCovUninsuredPD)
        Me.tabCoverage.Controls.Add(Me.cboCovBodilyInjury)
        Me.tabCoverage.Controls.Add(Me.cboCovUninsuredPD)
        Me.tabCoverage.Controls.Add(Me.lblCovBodilyInjury)
        Me.tabCoverage.Controls.Add(Me.lblCovPIP)
        Me.tabCoverage.Controls.Add(Me.cboCovMedical)
        Me.tabCoverage.Controls.Add(Me.cboCovPIP)
        Me.tabCoverage.Controls.Add(Me.lblCovMedical)
        Me.tabCoverage.Controls.Add(Me.lblCovPropertyDamage)
        Me.tabCoverage.Controls.Add(Me.cboCovUninsuredBI)
        Me.tabCoverage.Controls.Add(Me.cboCovPropertyDamage)
        Me.tabCoverage.Controls.Add(Me.lblCovUninsuredBI)
        Me.tabCoverage.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.tabCoverage.Location = New System.Drawing.Point(4, 24)
        Me.tabCoverage.Name = "tabCoverage"
        Me.tabCoverage.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCoverage.Size = New System.Drawing.Size(752, 370)
        Me.tabCoverage.TabIndex = 6
        Me.tabCoverage.Text = "Coverage"
        Me.tabCoverage.UseVisualStyleBackColor = True
        Me.cboCovUIMPD.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboCovUIMPD.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboCovUIMPD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCovUIMPD.FormattingEnabled = True
        Me.cboCovUIMPD.Items.AddRange(New Object() {"5", "10", "15", "25", "50", "100", "250"})
        Me.cboCovUIMPD.Location = New System.Drawing.Point(417, 259)
        Me.cboCovUIMPD.MaxLength = 10
        Me.cboCovUIMPD.Name = "cboCovUIMPD"
        Me.cboCovUIMPD.Size = New System.Drawing.Size(149, 22)
        Me.cboCovUIMPD.TabIndex = 17
        Me.MainToolTip.SetToolTip(Me.cboCovUIMPD, "Uninsured Property Damage Coverage Limit")
        Me.cboCovUIMBI.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboCovUIMBI.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboCovUIMBI.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCovUIMBI.FormattingEnabled = True
        Me.cboCovUIMBI.Items.AddRange(New Object() {"15/30", "20/40", "25/50", "30/60", "50/100", "100/300", "250/500", "300 CSL", "500 CSL"})
        Me.cboCovUIMBI.Location = New System.Drawing.Point(197, 254)
        Me.cboCovUIMBI.MaxLength = 10
        Me.cboCovUIMBI.Name = "cboCovUIMBI"
        Me.cboCovUIMBI.Size = New System.Drawing.Size(149, 22)
        Me.cboCovUIMBI.TabIndex = 16
        Me.MainToolTip.SetToolTip(Me.cboCovUIMBI, "Uninsured Bodily Injury Coverage Limit")
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(414, 235)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(106, 16)
        Me.Label44.TabIndex = 15
        Me.Label44.Text = "Underinsured PD"
        Me.lblUIMBI.AutoSize = True
        Me.lblUIMBI.Location = New System.Drawing.Point(193, 235)
        Me.lblUIMBI.Name = "lblUIMBI"
        Me.lblUIMBI.Size = New System.Drawing.Size(100, 16)
        Me.lblUIMBI.TabIndex = 14
        Me.lblUIMBI.Text = "Underinsured BI"
        Me.lblCovInstructions.AutoSize = True
        Me.lblCovInstructions.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.lblCovInstructions.Location = New System.Drawing.Point(194, 18)
        Me.lblCovInstructions.Name = "lblCovInstructions"
        Me.lblCovInstructions.Size = New System.Drawing.Size(324, 16)
        Me.lblCovInstructions.TabIndex = 0
        Me.lblCovInstructions.Text = "Choose the coverage options for this policy below"
        Me.chkNonOwnerPolicy.AutoSize = True
        Me.chkNonOwnerPolicy.Location = New System.Drawing.Point(197, 47)
        Me.chkNonOwnerPolicy.Name = "chkNonOwnerPolicy"
        Me.chkNonOwnerPolicy.Size = New System.Drawing.Size(261, 20)
        Me.chkNonOwnerPolicy.TabIndex = 1
        Me.chkNonOwnerPolicy.Text = "Check here if this is a Non-Owner Policy"
        Me.chkNonOwnerPolicy.UseVisualStyleBackColor = True
        Me.lblCovUninsuredPD.AutoSize = True
        Me.lblCovUninsuredPD.Location = New System.Drawing.Point(414, 183)
        Me.lblCovUninsuredPD.Name = "lblCovUninsuredPD"
        Me.lblCovUninsuredPD.Size = New System.Drawing.Size(88, 16)
        Me.lblCovUninsuredPD.TabIndex = 12
        Me.lblCovUninsuredPD.Text = "Uninsured PD"
        Me.cboCovBodilyInjury.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboCovBodilyInjury.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboCovBodilyInjury.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCovBodilyInjury.FormattingEnabled = True
        Me.cboCovBodilyInjury.Items.AddRange(New Object() {"10/10", "10/20", "15/30", "20/40", "25/50", "25/65", "30/60", "50/100", "100/300", "250/500", "50 CSL", "100 CSL", "300 CSL", "500 CSL"})
        Me.cboCovBodilyInjury.Location = New System.Drawing.Point(197, 94)
        Me.cboCovBodilyInjury.MaxLength = 10
        Me.cboCovBodilyInjury.Name = "cboCovBodilyInjury"
        Me.cboCovBodilyInjury.Size = New System.Drawing.Size(149, 22)
        Me.cboCovBodilyInjury.TabIndex = 3
        Me.MainToolTip.SetToolTip(Me.cboCovBodilyInjury, "Bodily Injury Liability Coverage Limits")
        Me.cboCovUninsuredPD.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboCovUninsuredPD.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboCovUninsuredPD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCovUninsuredPD.FormattingEnabled = True
        Me.cboCovUninsuredPD.Items.AddRange(New Object() {"5", "10", "15", "25", "50", "100", "250"})
        Me.cboCovUninsuredPD.Location = New System.Drawing.Point(417, 201)
        Me.cboCovUninsuredPD.MaxLength = 10
        Me.cboCovUninsuredPD.Name = "cboCovUninsuredPD"
        Me.cboCovUninsuredPD.Size = New System.Drawing.Size(149, 22)
        Me.cboCovUninsuredPD.TabIndex = 13
        Me.MainToolTip.SetToolTip(Me.cboCovUninsuredPD, "Uninsured Property Damage Coverage Limit")
        Me.lblCovBodilyInjury.AutoSize = True
        Me.lblCovBodilyInjury.Location = New System.Drawing.Point(193, 76)
        Me.lblCovBodilyInjury.Name = "lblCovBodilyInjury"
        Me.lblCovBodilyInjury.Size = New System.Drawing.Size(79, 16)
        Me.lblCovBodilyInjury.TabIndex = 2
        Me.lblCovBodilyInjury.Text = "Bodily Injury"
        Me.lblCovPIP.AutoSize = True
        Me.lblCovPIP.Location = New System.Drawing.Point(414, 124)
        Me.lblCovPIP.Name = "lblCovPIP"
        Me.lblCovPIP.Size = New System.Drawing.Size(29, 16)
        Me.lblCovPIP.TabIndex = 8
        Me.lblCovPIP.Text = "PIP"
        Me.cboCovMedical.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboCovMedical.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboCovMedical.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCovMedical.FormattingEnabled = True
        Me.cboCovMedical.Items.AddRange(New Object() {"None", "500", "1000", "2000", "5000"})
        Me.cboCovMedical.Location = New System.Drawing.Point(197, 142)
        Me.cboCovMedical.MaxLength = 10
        Me.cboCovMedical.Name = "cboCovMedical"
        Me.cboCovMedical.Size = New System.Drawing.Size(149, 22)
        Me.cboCovMedical.TabIndex = 7
        Me.MainToolTip.SetToolTip(Me.cboCovMedical, "Medical Payments Coverage Limits")
        Me.cboCovPIP.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboCovPIP.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboCovPIP.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCovPIP.FormattingEnabled = True
        Me.cboCovPIP.Items.AddRange(New Object() {"None", "1500", "2500", "5000", "10000"})
        Me.cboCovPIP.Location = New System.Drawing.Point(417, 142)
        Me.cboCovPIP.MaxLength = 10
        Me.cboCovPIP.Name = "cboCovPIP"
        Me.cboCovPIP.Size = New System.Drawing.Size(149, 22)
        Me.cboCovPIP.TabIndex = 9
        Me.MainToolTip.SetToolTip(Me.cboCovPIP, "Personal Injury Protection Coverage Limits")
        Me.lblCovMedical.AutoSize = True
        Me.lblCovMedical.Location = New System.Drawing.Point(193, 126)
        Me.lblCovMedical.Name = "lblCovMedical"
        Me.lblCovMedical.Size = New System.Drawing.Size(116, 16)
        Me.lblCovMedical.TabIndex = 6
        Me.lblCovMedical.Text = "Medical Payments"
        Me.lblCovPropertyDamage.AutoSize = True
        Me.lblCovPropertyDamage.Location = New System.Drawing.Point(414, 76)
        Me.lblCovPropertyDamage.Name = "lblCovPropertyDamage"
        Me.lblCovPropertyDamage.Size = New System.Drawing.Size(109, 16)
        Me.lblCovPropertyDamage.TabIndex = 4
        Me.lblCovPropertyDamage.Text = "Property Damage"
        Me.cboCovUninsuredBI.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboCovUninsuredBI.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboCovUninsuredBI.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCovUninsuredBI.FormattingEnabled = True
        Me.cboCovUninsuredBI.Items.AddRange(New Object() {"15/30", "20/40", "25/50", "30/60", "50/100", "100/300", "250/500", "300 CSL", "500 CSL"})
        Me.cboCovUninsuredBI.Location = New System.Drawing.Point(197, 201)
        Me.cboCovUninsuredBI.MaxLength = 10
        Me.cboCovUninsuredBI.Name = "cboCovUninsuredBI"
        Me.cboCovUninsuredBI.Size = New System.Drawing.Size(149, 22)
        Me.cboCovUninsuredBI.TabIndex = 11
        Me.MainToolTip.SetToolTip(Me.cboCovUninsuredBI, "Uninsured Bodily Injury Coverage Limit")
        Me.cboCovPropertyDamage.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboCovPropertyDamage.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboCovPropertyDamage.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCovPropertyDamage.FormattingEnabled = True
        Me.cboCovPropertyDamage.Items.AddRange(New Object() {"5", "10", "15", "25", "50", "100", "250"})
        Me.cboCovPropertyDamage.Location = New System.Drawing.Point(417, 94)
        Me.cboCovPropertyDamage.MaxLength = 10
        Me.cboCovPropertyDamage.Name = "cboCovPropertyDamage"
        Me.cboCovPropertyDamage.Size = New System.Drawing.Size(149, 22)
        Me.cboCovPropertyDamage.TabIndex = 5
        Me.MainToolTip.SetToolTip(Me.cboCovPropertyDamage, "Property Damage Liability Coverage Limits")
        Me.lblCovUninsuredBI.AutoSize = True
        Me.lblCovUninsuredBI.Location = New System.Drawing.Point(193, 183)
        Me.lblCovUninsuredBI.Name = "lblCovUninsuredBI"
        Me.lblCovUninsuredBI.Size = New System.Drawing.Size(82, 16)
        Me.lblCovUninsuredBI.TabIndex = 10
        Me.lblCovUninsuredBI.Text = "Uninsured BI"
        Me.tabVehicles.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabVehicles.Controls.Add(Me.pnlVehicle)
        Me.tabVehicles.Controls.Add(Me.pnlVehicleList)
        Me.tabVehicles.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.tabVehicles.Location = New System.Drawing.Point(4, 24)
        Me.tabVehicles.Name = "tabVehicles"
        Me.tabVehicles.Padding = New System.Windows.Forms.Padding(3)
        Me.tabVehicles.Size = New System.Drawing.Size(752, 370)
        Me.tabVehicles.TabIndex = 5
        Me.tabVehicles.Text = "Vehicles"
        Me.tabVehicles.UseVisualStyleBackColor = True
        Me.pnlVehicle.Controls.Add(Me.lblVehInstructions)
        Me.pnlVehicle.Controls.Add(Me.txtCustomEquip)
        Me.pnlVehicle.Controls.Add(Me.lblCustomEquip)
        Me.pnlVehicle.Controls.Add(Me.lblTowing)
        Me.pnlVehicle.Controls.Add(Me.cboTowing)
        Me.pnlVehicle.Controls.Add(Me.cboRental)
        Me.pnlVehicle.Controls.Add(Me.lblRental)
        Me.pnlVehicle.Controls.Add(Me.lblCollision)
        Me.pnlVehicle.Controls.Add(Me.cboCollision)
        Me.pnlVehicle.Controls.Add(Me.cboComp)
        Me.pnlVehicle.Controls.Add(Me.lblComp)
        Me.pnlVehicle.Controls.Add(Me.lblModel)
        Me.pnlVehicle.Controls.Add(Me.cboModel)
        Me.pnlVehicle.Controls.Add(Me.lblVIN)
        Me.pnlVehicle.Controls.Add(Me.cboMake)
        Me.pnlVehicle.Controls.Add(Me.txtVIN)
        Me.pnlVehicle.Controls.Add(Me.lblMake)
        Me.pnlVehicle.Controls.Add(Me.txtYear)
        Me.pnlVehicle.Controls.Add(Me.lblYear)
        Me.pnlVehicle.Controls.Add(Me.lblVehVINValidationResult)
        Me.pnlVehicle.Controls.Add(Me.Label19)
        Me.pnlVehicle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlVehicle.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.pnlVehicle.Location = New System.Drawing.Point(184, 3)
        Me.pnlVehicle.Name = "pnlVehicle"
        Me.pnlVehicle.Size = New System.Drawing.Size(563, 362)
        Me.pnlVehicle.TabIndex = 0
        Me.lblVehInstructions.AutoSize = True
        Me.lblVehInstructions.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.lblVehInstructions.Location = New System.Drawing.Point(12, 15)
        Me.lblVehInstructions.Name = "lblVehInstructions"
        Me.lblVehInstructions.Size = New System.Drawing.Size(333, 16)
        Me.lblVehInstructions.TabIndex = 0
        Me.lblVehInstructions.Text = "Select a Vehicle from the list to Edit its information."
        Me.txtCustomEquip.Location = New System.Drawing.Point(22, 208)
        Me.txtCustomEquip.MaxLength = 25
        Me.txtCustomEquip.Name = "txtCustomEquip"
        Me.txtCustomEquip.Size = New System.Drawing.Size(115, 22)
        Me.txtCustomEquip.TabIndex = 18
        Me.txtCustomEquip.Text = "0.00"
        Me.txtCustomEquip.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MainToolTip.SetToolTip(Me.txtCustomEquip, "Total value of custom options and equipment installed on this vehicle.")
        Me.lblCustomEquip.AutoSize = True
        Me.lblCustomEquip.Location = New System.Drawing.Point(18, 189)
        Me.lblCustomEquip.Name = "lblCustomEquip"
        Me.lblCustomEquip.Size = New System.Drawing.Size(119, 16)
        Me.lblCustomEquip.TabIndex = 17
        Me.lblCustomEquip.Text = "Custom Equipment"
        Me.lblTowing.AutoSize = True
        Me.lblTowing.Location = New System.Drawing.Point(158, 139)
        Me.lblTowing.Name = "lblTowing"
        Me.lblTowing.Size = New System.Drawing.Size(47, 16)
        Me.lblTowing.TabIndex = 15
        Me.lblTowing.Text = "Towing"
        Me.cboTowing.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboTowing.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboTowing.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTowing.FormattingEnabled = True
        Me.cboTowing.Items.AddRange(New Object() {"None", "50", "75"})
        Me.cboTowing.Location = New System.Drawing.Point(162, 158)
        Me.cboTowing.MaxLength = 10
        Me.cboTowing.Name = "cboTowing"
        Me.cboTowing.Size = New System.Drawing.Size(116, 22)
        Me.cboTowing.TabIndex = 16
        Me.MainToolTip.SetToolTip(Me.cboTowing, "Towing Coverage Limit")
        Me.cboRental.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboRental.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboRental.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRental.FormattingEnabled = True
        Me.cboRental.Items.AddRange(New Object() {"None", "20", "30", "40"})
        Me.cboRental.Location = New System.Drawing.Point(22, 158)
        Me.cboRental.MaxLength = 10
        Me.cboRental.Name = "cboRental"
        Me.cboRental.Size = New System.Drawing.Size(116, 22)
        Me.cboRental.TabIndex = 14
        Me.MainToolTip.SetToolTip(Me.cboRental, "Rental Coverage Limit")
        Me.lblRental.AutoSize = True
        Me.lblRental.Location = New System.Drawing.Point(18, 139)
        Me.lblRental.Name = "lblRental"
        Me.lblRental.Size = New System.Drawing.Size(45, 16)
        Me.lblRental.TabIndex = 13
        Me.lblRental.Text = "Rental"
        Me.lblCollision.AutoSize = True
        Me.lblCollision.Location = New System.Drawing.Point(158, 89)
        Me.lblCollision.Name = "lblCollision"
    End Sub

End Class
