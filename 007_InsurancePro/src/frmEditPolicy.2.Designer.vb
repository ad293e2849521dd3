Partial Class frmEditPolicy
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.cboAgent.Size = New System.Drawing.Size(171, 23)
        Me.cboAgent.TabIndex = 0
        Me.MainToolTip.SetToolTip(Me.cboAgent, "Choose Primary Agent on Policy")
        '
        'cboCompany
        '
        Me.cboCompany.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboCompany.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboCompany.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCompany.FormattingEnabled = True
        Me.cboCompany.Location = New System.Drawing.Point(170, 56)
        Me.cboCompany.Name = "cboCompany"
        Me.cboCompany.Size = New System.Drawing.Size(171, 23)
        Me.cboCompany.TabIndex = 3
        Me.MainToolTip.SetToolTip(Me.cboCompany, "Choose Insurance Company providing coverage.")
        '
        'lblAgent
        '
        Me.lblAgent.AutoSize = True
        Me.lblAgent.Location = New System.Drawing.Point(36, 93)
        Me.lblAgent.Name = "lblAgent"
        Me.lblAgent.Size = New System.Drawing.Size(90, 16)
        Me.lblAgent.TabIndex = 4
        Me.lblAgent.Text = "Primary Agent"
        '
        'lblCompany
        '
        Me.lblCompany.AutoSize = True
        Me.lblCompany.Location = New System.Drawing.Point(36, 59)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.Size = New System.Drawing.Size(63, 16)
        Me.lblCompany.TabIndex = 2
        Me.lblCompany.Text = "Company"
        '
        'txtPolicyNumber
        '
        Me.txtPolicyNumber.Location = New System.Drawing.Point(170, 25)
        Me.txtPolicyNumber.MaxLength = 50
        Me.txtPolicyNumber.Name = "txtPolicyNumber"
        Me.txtPolicyNumber.Size = New System.Drawing.Size(171, 22)
        Me.txtPolicyNumber.TabIndex = 1
        Me.MainToolTip.SetToolTip(Me.txtPolicyNumber, "Policy Number, if issued.")
        '
        'lblPolicyNumber
        '
        Me.lblPolicyNumber.AutoSize = True
        Me.lblPolicyNumber.Location = New System.Drawing.Point(36, 28)
        Me.lblPolicyNumber.Name = "lblPolicyNumber"
        Me.lblPolicyNumber.Size = New System.Drawing.Size(93, 16)
        Me.lblPolicyNumber.TabIndex = 0
        Me.lblPolicyNumber.Text = "Policy Number"
        '
        'tabCODetails
        '
        Me.tabCODetails.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabCODetails.Controls.Add(Me.grpCOInfo)
        Me.tabCODetails.Controls.Add(Me.chkCOCommercialProperty)
        Me.tabCODetails.Controls.Add(Me.chkCOCommercialGeneralLiability)
        Me.tabCODetails.Controls.Add(Me.grpCOCommercialGeneralLiability)
        Me.tabCODetails.Controls.Add(Me.grpCOCommericialProperty)
        Me.tabCODetails.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.tabCODetails.Location = New System.Drawing.Point(4, 24)
        Me.tabCODetails.Name = "tabCODetails"
        Me.tabCODetails.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCODetails.Size = New System.Drawing.Size(752, 370)
        Me.tabCODetails.TabIndex = 9
        Me.tabCODetails.Text = "CO Details"
        Me.tabCODetails.UseVisualStyleBackColor = True
        '
        'grpCOInfo
        '
        Me.grpCOInfo.Controls.Add(Me.grpCOQuoteInfo)
        Me.grpCOInfo.Controls.Add(Me.txtCOBusinessType)
        Me.grpCOInfo.Controls.Add(Me.txtCOPayroll)
        Me.grpCOInfo.Controls.Add(Me.txtCONumberOfEmployees)
        Me.grpCOInfo.Controls.Add(Me.lblCOEmployeesPayroll)
        Me.grpCOInfo.Controls.Add(Me.txtCOSpecialLicense)
        Me.grpCOInfo.Controls.Add(Me.lblCOYearsOfExperience)
        Me.grpCOInfo.Controls.Add(Me.lblCOSpecialLicense)
        Me.grpCOInfo.Controls.Add(Me.txtCOYearsOfExperience)
        Me.grpCOInfo.Controls.Add(Me.lblCOBusinessType)
        Me.grpCOInfo.Controls.Add(Me.Label8)
        Me.grpCOInfo.Location = New System.Drawing.Point(3, -5)
        Me.grpCOInfo.Name = "grpCOInfo"
        Me.grpCOInfo.Size = New System.Drawing.Size(499, 120)
        Me.grpCOInfo.TabIndex = 0
        Me.grpCOInfo.TabStop = False
        '
        'grpCOQuoteInfo
        '
        Me.grpCOQuoteInfo.Controls.Add(Me.dtpCOCurrentInsuranceExpiring)
        Me.grpCOQuoteInfo.Controls.Add(Me.lblCOCurrentInsuranceExpiring)
        Me.grpCOQuoteInfo.Controls.Add(Me.txtCOCurrentInsurance)
        Me.grpCOQuoteInfo.Controls.Add(Me.lblCOCurrentInsurance)
        Me.grpCOQuoteInfo.Location = New System.Drawing.Point(251, 11)
        Me.grpCOQuoteInfo.Name = "grpCOQuoteInfo"
        Me.grpCOQuoteInfo.Size = New System.Drawing.Size(240, 101)
        Me.grpCOQuoteInfo.TabIndex = 9
        Me.grpCOQuoteInfo.TabStop = False
        Me.grpCOQuoteInfo.Text = "Quotes Only"
        '
        'dtpCOCurrentInsuranceExpiring
        '
        Me.dtpCOCurrentInsuranceExpiring.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpCOCurrentInsuranceExpiring.Location = New System.Drawing.Point(88, 51)
        Me.dtpCOCurrentInsuranceExpiring.MaxDate = New Date(2079, 6, 6, 0, 0, 0, 0)
        Me.dtpCOCurrentInsuranceExpiring.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dtpCOCurrentInsuranceExpiring.Name = "dtpCOCurrentInsuranceExpiring"
        Me.dtpCOCurrentInsuranceExpiring.Size = New System.Drawing.Size(95, 22)
        Me.dtpCOCurrentInsuranceExpiring.TabIndex = 3
        Me.MainToolTip.SetToolTip(Me.dtpCOCurrentInsuranceExpiring, "Date current policy will expire.")
        '
        'lblCOCurrentInsuranceExpiring
        '
        Me.lblCOCurrentInsuranceExpiring.AutoSize = True
        Me.lblCOCurrentInsuranceExpiring.Location = New System.Drawing.Point(5, 55)
        Me.lblCOCurrentInsuranceExpiring.Name = "lblCOCurrentInsuranceExpiring"
        Me.lblCOCurrentInsuranceExpiring.Size = New System.Drawing.Size(55, 16)
        Me.lblCOCurrentInsuranceExpiring.TabIndex = 2
        Me.lblCOCurrentInsuranceExpiring.Text = "Expiring"
        '
        'txtCOCurrentInsurance
        '
        Me.txtCOCurrentInsurance.Location = New System.Drawing.Point(88, 25)
        Me.txtCOCurrentInsurance.MaxLength = 200
        Me.txtCOCurrentInsurance.Name = "txtCOCurrentInsurance"
        Me.txtCOCurrentInsurance.Size = New System.Drawing.Size(141, 22)
        Me.txtCOCurrentInsurance.TabIndex = 1
        Me.MainToolTip.SetToolTip(Me.txtCOCurrentInsurance, "Current Insurance Carrier")
        '
        'lblCOCurrentInsurance
        '
        Me.lblCOCurrentInsurance.AutoSize = True
        Me.lblCOCurrentInsurance.Location = New System.Drawing.Point(5, 28)
        Me.lblCOCurrentInsurance.Name = "lblCOCurrentInsurance"
        Me.lblCOCurrentInsurance.Size = New System.Drawing.Size(75, 16)
        Me.lblCOCurrentInsurance.TabIndex = 0
        Me.lblCOCurrentInsurance.Text = "Current Ins."
        '
        'txtCOBusinessType
        '
        Me.txtCOBusinessType.Location = New System.Drawing.Point(111, 15)
        Me.txtCOBusinessType.MaxLength = 100
        Me.txtCOBusinessType.Name = "txtCOBusinessType"
        Me.txtCOBusinessType.Size = New System.Drawing.Size(132, 22)
        Me.txtCOBusinessType.TabIndex = 1
        Me.MainToolTip.SetToolTip(Me.txtCOBusinessType, "Type of Business")
        '
        'txtCOPayroll
        '
        Me.txtCOPayroll.Location = New System.Drawing.Point(163, 90)
        Me.txtCOPayroll.MaxLength = 25
        Me.txtCOPayroll.Name = "txtCOPayroll"
        Me.txtCOPayroll.Size = New System.Drawing.Size(80, 22)
        Me.txtCOPayroll.TabIndex = 8
        Me.txtCOPayroll.Text = "0.00"
        Me.txtCOPayroll.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MainToolTip.SetToolTip(Me.txtCOPayroll, "Estimated Annual Payroll")
        '
        'txtCONumberOfEmployees
        '
        Me.txtCONumberOfEmployees.Location = New System.Drawing.Point(111, 90)
        Me.txtCONumberOfEmployees.MaxLength = 20
        Me.txtCONumberOfEmployees.Name = "txtCONumberOfEmployees"
        Me.txtCONumberOfEmployees.Size = New System.Drawing.Size(34, 22)
        Me.txtCONumberOfEmployees.TabIndex = 7
        Me.txtCONumberOfEmployees.Text = "0"
        Me.MainToolTip.SetToolTip(Me.txtCONumberOfEmployees, "Number of Employees")
        '
        'lblCOEmployeesPayroll
        '
        Me.lblCOEmployeesPayroll.AutoSize = True
        Me.lblCOEmployeesPayroll.Location = New System.Drawing.Point(6, 93)
        Me.lblCOEmployeesPayroll.Name = "lblCOEmployeesPayroll"
        Me.lblCOEmployeesPayroll.Size = New System.Drawing.Size(98, 16)
        Me.lblCOEmployeesPayroll.TabIndex = 6
        Me.lblCOEmployeesPayroll.Text = "# Emp / Payroll"
        '
        'txtCOSpecialLicense
        '
        Me.txtCOSpecialLicense.Location = New System.Drawing.Point(111, 65)
        Me.txtCOSpecialLicense.MaxLength = 200
        Me.txtCOSpecialLicense.Name = "txtCOSpecialLicense"
        Me.txtCOSpecialLicense.Size = New System.Drawing.Size(132, 22)
        Me.txtCOSpecialLicense.TabIndex = 5
        Me.MainToolTip.SetToolTip(Me.txtCOSpecialLicense, "Does the Insured have a special license?")
        '
        'lblCOYearsOfExperience
        '
        Me.lblCOYearsOfExperience.AutoSize = True
        Me.lblCOYearsOfExperience.Location = New System.Drawing.Point(6, 43)
        Me.lblCOYearsOfExperience.Name = "lblCOYearsOfExperience"
        Me.lblCOYearsOfExperience.Size = New System.Drawing.Size(86, 16)
        Me.lblCOYearsOfExperience.TabIndex = 2
        Me.lblCOYearsOfExperience.Text = "Years of Exp."
        '
        'lblCOSpecialLicense
        '
        Me.lblCOSpecialLicense.AutoSize = True
        Me.lblCOSpecialLicense.Location = New System.Drawing.Point(6, 68)
        Me.lblCOSpecialLicense.Name = "lblCOSpecialLicense"
        Me.lblCOSpecialLicense.Size = New System.Drawing.Size(107, 16)
        Me.lblCOSpecialLicense.TabIndex = 4
        Me.lblCOSpecialLicense.Text = "Special License?"
        '
        'txtCOYearsOfExperience
        '
        Me.txtCOYearsOfExperience.Location = New System.Drawing.Point(111, 40)
        Me.txtCOYearsOfExperience.MaxLength = 20
        Me.txtCOYearsOfExperience.Name = "txtCOYearsOfExperience"
        Me.txtCOYearsOfExperience.Size = New System.Drawing.Size(132, 22)
        Me.txtCOYearsOfExperience.TabIndex = 3
        Me.MainToolTip.SetToolTip(Me.txtCOYearsOfExperience, "Years of Experience in business")
        '
        'lblCOBusinessType
        '
        Me.lblCOBusinessType.AutoSize = True
        Me.lblCOBusinessType.Location = New System.Drawing.Point(5, 18)
        Me.lblCOBusinessType.Name = "lblCOBusinessType"
        Me.lblCOBusinessType.Size = New System.Drawing.Size(107, 16)
        Me.lblCOBusinessType.TabIndex = 0
        Me.lblCOBusinessType.Text = "Type of Business"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(150, 93)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(15, 16)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "$"
        '
        'chkCOCommercialProperty
        '
        Me.chkCOCommercialProperty.AutoSize = True
        Me.chkCOCommercialProperty.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.chkCOCommercialProperty.Location = New System.Drawing.Point(8, 120)
        Me.chkCOCommercialProperty.Name = "chkCOCommercialProperty"
        Me.chkCOCommercialProperty.Size = New System.Drawing.Size(162, 20)
        Me.chkCOCommercialProperty.TabIndex = 1
        Me.chkCOCommercialProperty.Text = "Commercial Property"
        Me.chkCOCommercialProperty.UseVisualStyleBackColor = True
        '
        'chkCOCommercialGeneralLiability
        '
        Me.chkCOCommercialGeneralLiability.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.chkCOCommercialGeneralLiability.AutoSize = True
        Me.chkCOCommercialGeneralLiability.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.chkCOCommercialGeneralLiability.Location = New System.Drawing.Point(510, 21)
        Me.chkCOCommercialGeneralLiability.Name = "chkCOCommercialGeneralLiability"
        Me.chkCOCommercialGeneralLiability.Size = New System.Drawing.Size(214, 20)
        Me.chkCOCommercialGeneralLiability.TabIndex = 3
        Me.chkCOCommercialGeneralLiability.Text = "Commercial General Liability"
        Me.chkCOCommercialGeneralLiability.UseVisualStyleBackColor = True
        '
        'grpCOCommercialGeneralLiability
        '
        Me.grpCOCommercialGeneralLiability.Controls.Add(Me.txtCOAnnualReceipts)
        Me.grpCOCommercialGeneralLiability.Controls.Add(Me.lblCOAnnualReceipts)
        Me.grpCOCommercialGeneralLiability.Controls.Add(Me.cboCOMedical)
        Me.grpCOCommercialGeneralLiability.Controls.Add(Me.cboCOFireDamage)
        Me.grpCOCommercialGeneralLiability.Controls.Add(Me.cboCOEachOccurrence)
        Me.grpCOCommercialGeneralLiability.Controls.Add(Me.cboCOPersonalAndAdvertisingInjury)
        Me.grpCOCommercialGeneralLiability.Controls.Add(Me.cboCOProductsAggregate)
        Me.grpCOCommercialGeneralLiability.Controls.Add(Me.cboCOGeneralAggregate)
        Me.grpCOCommercialGeneralLiability.Controls.Add(Me.lblCOMedical)
        Me.grpCOCommercialGeneralLiability.Controls.Add(Me.lblCOFireDamage)
        Me.grpCOCommercialGeneralLiability.Controls.Add(Me.lblCOGeneralAggregate)
        Me.grpCOCommercialGeneralLiability.Controls.Add(Me.lblCOEachOccurrence)
        Me.grpCOCommercialGeneralLiability.Controls.Add(Me.lblCOProductsAggregate)
        Me.grpCOCommercialGeneralLiability.Controls.Add(Me.lblCOPersonalAndAdvertisingInjury)
        Me.grpCOCommercialGeneralLiability.Controls.Add(Me.Label1)
        Me.grpCOCommercialGeneralLiability.Enabled = False
        Me.grpCOCommercialGeneralLiability.Location = New System.Drawing.Point(504, -5)
        Me.grpCOCommercialGeneralLiability.Name = "grpCOCommercialGeneralLiability"
        Me.grpCOCommercialGeneralLiability.Size = New System.Drawing.Size(242, 299)
        Me.grpCOCommercialGeneralLiability.TabIndex = 4
        Me.grpCOCommercialGeneralLiability.TabStop = False
        '
        'txtCOAnnualReceipts
        '
        Me.txtCOAnnualReceipts.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtCOAnnualReceipts.Location = New System.Drawing.Point(122, 268)
        Me.txtCOAnnualReceipts.MaxLength = 25
        Me.txtCOAnnualReceipts.Name = "txtCOAnnualReceipts"
        Me.txtCOAnnualReceipts.Size = New System.Drawing.Size(113, 22)
        Me.txtCOAnnualReceipts.TabIndex = 13
        Me.txtCOAnnualReceipts.Text = "0.00"
        Me.txtCOAnnualReceipts.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MainToolTip.SetToolTip(Me.txtCOAnnualReceipts, "Gross Annual Receipts")
        '
        'lblCOAnnualReceipts
        '
        Me.lblCOAnnualReceipts.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblCOAnnualReceipts.AutoSize = True
        Me.lblCOAnnualReceipts.Location = New System.Drawing.Point(6, 271)
        Me.lblCOAnnualReceipts.Name = "lblCOAnnualReceipts"
        Me.lblCOAnnualReceipts.Size = New System.Drawing.Size(103, 16)
        Me.lblCOAnnualReceipts.TabIndex = 12
        Me.lblCOAnnualReceipts.Text = "Annual Receipts"
        '
        'cboCOMedical
        '
        Me.cboCOMedical.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.cboCOMedical.FormattingEnabled = True
        Me.cboCOMedical.Items.AddRange(New Object() {"$10,000.00", "$5,000.00", "$1,000.00", "$500.00"})
        Me.cboCOMedical.Location = New System.Drawing.Point(11, 241)
        Me.cboCOMedical.MaxLength = 25
        Me.cboCOMedical.Name = "cboCOMedical"
        Me.cboCOMedical.Size = New System.Drawing.Size(224, 23)
        Me.cboCOMedical.TabIndex = 11
        Me.MainToolTip.SetToolTip(Me.cboCOMedical, "Medical Expense Coverage per person")
        '
        'cboCOFireDamage
        '
        Me.cboCOFireDamage.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.cboCOFireDamage.FormattingEnabled = True
        Me.cboCOFireDamage.Items.AddRange(New Object() {"$100,000.00", "$50,000.00"})
        Me.cboCOFireDamage.Location = New System.Drawing.Point(11, 202)
        Me.cboCOFireDamage.MaxLength = 25
        Me.cboCOFireDamage.Name = "cboCOFireDamage"
        Me.cboCOFireDamage.Size = New System.Drawing.Size(224, 23)
        Me.cboCOFireDamage.TabIndex = 9
        Me.MainToolTip.SetToolTip(Me.cboCOFireDamage, "Fire Damage Coverage")
        '
        'cboCOEachOccurrence
        '
        Me.cboCOEachOccurrence.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.cboCOEachOccurrence.FormattingEnabled = True
        Me.cboCOEachOccurrence.Items.AddRange(New Object() {"$2,000,000.00", "$1,000,000.00", "$500,000.00", "$300,000.00", "$100,000.00"})
        Me.cboCOEachOccurrence.Location = New System.Drawing.Point(11, 162)
        Me.cboCOEachOccurrence.MaxLength = 25
        Me.cboCOEachOccurrence.Name = "cboCOEachOccurrence"
        Me.cboCOEachOccurrence.Size = New System.Drawing.Size(224, 23)
        Me.cboCOEachOccurrence.TabIndex = 7
        Me.MainToolTip.SetToolTip(Me.cboCOEachOccurrence, "Maximum Amount paid per occurrence")
        '
        'cboCOPersonalAndAdvertisingInjury
        '
        Me.cboCOPersonalAndAdvertisingInjury.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.cboCOPersonalAndAdvertisingInjury.FormattingEnabled = True
        Me.cboCOPersonalAndAdvertisingInjury.Items.AddRange(New Object() {"$2,000,000.00", "$1,000,000.00", "$500,000.00", "$300,000.00", "$100,000.00"})
        Me.cboCOPersonalAndAdvertisingInjury.Location = New System.Drawing.Point(11, 123)
        Me.cboCOPersonalAndAdvertisingInjury.MaxLength = 25
        Me.cboCOPersonalAndAdvertisingInjury.Name = "cboCOPersonalAndAdvertisingInjury"
        Me.cboCOPersonalAndAdvertisingInjury.Size = New System.Drawing.Size(224, 23)
        Me.cboCOPersonalAndAdvertisingInjury.TabIndex = 5
        Me.MainToolTip.SetToolTip(Me.cboCOPersonalAndAdvertisingInjury, "Personal & Advertising Injury Coverage Limit")
        '
        'cboCOProductsAggregate
        '
        Me.cboCOProductsAggregate.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.cboCOProductsAggregate.FormattingEnabled = True
        Me.cboCOProductsAggregate.Items.AddRange(New Object() {"$2,000,000.00", "$1,000,000.00", "$500,000.00", "$300,000.00", "$100,000.00"})
        Me.cboCOProductsAggregate.Location = New System.Drawing.Point(11, 83)
        Me.cboCOProductsAggregate.MaxLength = 25
        Me.cboCOProductsAggregate.Name = "cboCOProductsAggregate"
        Me.cboCOProductsAggregate.Size = New System.Drawing.Size(224, 23)
        Me.cboCOProductsAggregate.TabIndex = 3
        Me.MainToolTip.SetToolTip(Me.cboCOProductsAggregate, "Products Aggregate Coverage Limits")
        '
        'cboCOGeneralAggregate
        '
        Me.cboCOGeneralAggregate.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.cboCOGeneralAggregate.FormattingEnabled = True
        Me.cboCOGeneralAggregate.Items.AddRange(New Object() {"$2,000,000.00", "$1,000,000.00", "$500,000.00", "$300,000.00", "$100,000.00"})
        Me.cboCOGeneralAggregate.Location = New System.Drawing.Point(11, 43)
        Me.cboCOGeneralAggregate.MaxLength = 25
        Me.cboCOGeneralAggregate.Name = "cboCOGeneralAggregate"
        Me.cboCOGeneralAggregate.Size = New System.Drawing.Size(224, 23)
        Me.cboCOGeneralAggregate.TabIndex = 1
        Me.MainToolTip.SetToolTip(Me.cboCOGeneralAggregate, "General Aggregate Coverage Limits")
        '
        'lblCOMedical
        '
        Me.lblCOMedical.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblCOMedical.AutoSize = True
        Me.lblCOMedical.Location = New System.Drawing.Point(8, 224)
        Me.lblCOMedical.Name = "lblCOMedical"
        Me.lblCOMedical.Size = New System.Drawing.Size(108, 16)
        Me.lblCOMedical.TabIndex = 10
        Me.lblCOMedical.Text = "Medical Expense"
        '
        'lblCOFireDamage
        '
        Me.lblCOFireDamage.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblCOFireDamage.AutoSize = True
        Me.lblCOFireDamage.Location = New System.Drawing.Point(8, 184)
        Me.lblCOFireDamage.Name = "lblCOFireDamage"
        Me.lblCOFireDamage.Size = New System.Drawing.Size(82, 16)
        Me.lblCOFireDamage.TabIndex = 8
        Me.lblCOFireDamage.Text = "Fire Damage"
        '
        'lblCOGeneralAggregate
        '
        Me.lblCOGeneralAggregate.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblCOGeneralAggregate.AutoSize = True
        Me.lblCOGeneralAggregate.Location = New System.Drawing.Point(8, 26)
        Me.lblCOGeneralAggregate.Name = "lblCOGeneralAggregate"
        Me.lblCOGeneralAggregate.Size = New System.Drawing.Size(115, 16)
        Me.lblCOGeneralAggregate.TabIndex = 0
        Me.lblCOGeneralAggregate.Text = "General Aggregate"
        '
        'lblCOEachOccurrence
        '
        Me.lblCOEachOccurrence.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblCOEachOccurrence.AutoSize = True
        Me.lblCOEachOccurrence.Location = New System.Drawing.Point(8, 145)
        Me.lblCOEachOccurrence.Name = "lblCOEachOccurrence"
        Me.lblCOEachOccurrence.Size = New System.Drawing.Size(109, 16)
        Me.lblCOEachOccurrence.TabIndex = 6
        Me.lblCOEachOccurrence.Text = "Each Occurrence"
        '
        'lblCOProductsAggregate
        '
        Me.lblCOProductsAggregate.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblCOProductsAggregate.AutoSize = True
        Me.lblCOProductsAggregate.Location = New System.Drawing.Point(8, 66)
        Me.lblCOProductsAggregate.Name = "lblCOProductsAggregate"
        Me.lblCOProductsAggregate.Size = New System.Drawing.Size(122, 16)
        Me.lblCOProductsAggregate.TabIndex = 2
        Me.lblCOProductsAggregate.Text = "Products Aggregate"
        '
        'lblCOPersonalAndAdvertisingInjury
        '
        Me.lblCOPersonalAndAdvertisingInjury.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblCOPersonalAndAdvertisingInjury.AutoSize = True
        Me.lblCOPersonalAndAdvertisingInjury.Location = New System.Drawing.Point(8, 106)
        Me.lblCOPersonalAndAdvertisingInjury.Name = "lblCOPersonalAndAdvertisingInjury"
        Me.lblCOPersonalAndAdvertisingInjury.Size = New System.Drawing.Size(173, 16)
        Me.lblCOPersonalAndAdvertisingInjury.TabIndex = 4
        Me.lblCOPersonalAndAdvertisingInjury.Text = "Personal && Advertising Injury"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(109, 271)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(15, 16)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "$"
        '
        'grpCOCommericialProperty
        '
        Me.grpCOCommericialProperty.Controls.Add(Me.txtCOGlass)
        Me.grpCOCommericialProperty.Controls.Add(Me.txtCOSign)
        Me.grpCOCommericialProperty.Controls.Add(Me.txtCOPumpCanopy)
        Me.grpCOCommericialProperty.Controls.Add(Me.txtCOLossOfEarnings)
        Me.grpCOCommericialProperty.Controls.Add(Me.txtCOContents)
        Me.grpCOCommericialProperty.Controls.Add(Me.txtCOBuilding)
        Me.grpCOCommericialProperty.Controls.Add(Me.lblCOGlass)
        Me.grpCOCommericialProperty.Controls.Add(Me.lblCOSign)
        Me.grpCOCommericialProperty.Controls.Add(Me.lblCOBuilding)
        Me.grpCOCommericialProperty.Controls.Add(Me.lblCOPumpCanopy)
        Me.grpCOCommericialProperty.Controls.Add(Me.lblCOContents)
        Me.grpCOCommericialProperty.Controls.Add(Me.lblCOLossOfEarnings)
        Me.grpCOCommericialProperty.Controls.Add(Me.grpCOPropertyDetails)
        Me.grpCOCommericialProperty.Controls.Add(Me.Label7)
        Me.grpCOCommericialProperty.Controls.Add(Me.Label6)
        Me.grpCOCommericialProperty.Controls.Add(Me.Label5)
        Me.grpCOCommericialProperty.Controls.Add(Me.Label4)
        Me.grpCOCommericialProperty.Controls.Add(Me.Label3)
        Me.grpCOCommericialProperty.Controls.Add(Me.Label2)
        Me.grpCOCommericialProperty.Enabled = False
        Me.grpCOCommericialProperty.Location = New System.Drawing.Point(3, 111)
        Me.grpCOCommericialProperty.Name = "grpCOCommericialProperty"
        Me.grpCOCommericialProperty.Size = New System.Drawing.Size(499, 183)
        Me.grpCOCommericialProperty.TabIndex = 2
        Me.grpCOCommericialProperty.TabStop = False
        '
        'txtCOGlass
        '
        Me.txtCOGlass.Location = New System.Drawing.Point(125, 158)
        Me.txtCOGlass.MaxLength = 25
        Me.txtCOGlass.Name = "txtCOGlass"
        Me.txtCOGlass.Size = New System.Drawing.Size(118, 22)
        Me.txtCOGlass.TabIndex = 11
        Me.txtCOGlass.Text = "0.00"
        Me.txtCOGlass.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MainToolTip.SetToolTip(Me.txtCOGlass, "Glass Coverage Limit")
        '
        'txtCOSign
        '
        Me.txtCOSign.Location = New System.Drawing.Point(125, 133)
        Me.txtCOSign.MaxLength = 25
        Me.txtCOSign.Name = "txtCOSign"
        Me.txtCOSign.Size = New System.Drawing.Size(118, 22)
        Me.txtCOSign.TabIndex = 9
        Me.txtCOSign.Text = "0.00"
        Me.txtCOSign.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MainToolTip.SetToolTip(Me.txtCOSign, "Sign Coverage Limit")
        '
        'txtCOPumpCanopy
        '
        Me.txtCOPumpCanopy.Location = New System.Drawing.Point(125, 108)
        Me.txtCOPumpCanopy.MaxLength = 25
        Me.txtCOPumpCanopy.Name = "txtCOPumpCanopy"
        Me.txtCOPumpCanopy.Size = New System.Drawing.Size(118, 22)
        Me.txtCOPumpCanopy.TabIndex = 7
        Me.txtCOPumpCanopy.Text = "0.00"
        Me.txtCOPumpCanopy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MainToolTip.SetToolTip(Me.txtCOPumpCanopy, "Pump / Canopy Coverage Limit")
        '
        'txtCOLossOfEarnings
        '
        Me.txtCOLossOfEarnings.Location = New System.Drawing.Point(125, 83)
        Me.txtCOLossOfEarnings.MaxLength = 25
        Me.txtCOLossOfEarnings.Name = "txtCOLossOfEarnings"
        Me.txtCOLossOfEarnings.Size = New System.Drawing.Size(118, 22)
        Me.txtCOLossOfEarnings.TabIndex = 5
        Me.txtCOLossOfEarnings.Text = "0.00"
        Me.txtCOLossOfEarnings.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MainToolTip.SetToolTip(Me.txtCOLossOfEarnings, "Loss of Earnings Coverage Amount")
        '
        'txtCOContents
        '
        Me.txtCOContents.Location = New System.Drawing.Point(125, 58)
        Me.txtCOContents.MaxLength = 25
        Me.txtCOContents.Name = "txtCOContents"
        Me.txtCOContents.Size = New System.Drawing.Size(118, 22)
        Me.txtCOContents.TabIndex = 3
        Me.txtCOContents.Text = "0.00"
        Me.txtCOContents.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MainToolTip.SetToolTip(Me.txtCOContents, "Contents Coverage Limit")
        '
        'txtCOBuilding
        '
        Me.txtCOBuilding.Location = New System.Drawing.Point(125, 33)
        Me.txtCOBuilding.MaxLength = 25
        Me.txtCOBuilding.Name = "txtCOBuilding"
        Me.txtCOBuilding.Size = New System.Drawing.Size(118, 22)
        Me.txtCOBuilding.TabIndex = 1
        Me.txtCOBuilding.Text = "0.00"
        Me.txtCOBuilding.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MainToolTip.SetToolTip(Me.txtCOBuilding, "Building Coverage Limit")
        '
        'lblCOGlass
        '
        Me.lblCOGlass.AutoSize = True
        Me.lblCOGlass.Location = New System.Drawing.Point(5, 161)
        Me.lblCOGlass.Name = "lblCOGlass"
        Me.lblCOGlass.Size = New System.Drawing.Size(42, 16)
        Me.lblCOGlass.TabIndex = 10
        Me.lblCOGlass.Text = "Glass"
        '
        'lblCOSign
        '
        Me.lblCOSign.AutoSize = True
        Me.lblCOSign.Location = New System.Drawing.Point(5, 136)
        Me.lblCOSign.Name = "lblCOSign"
        Me.lblCOSign.Size = New System.Drawing.Size(34, 16)
        Me.lblCOSign.TabIndex = 8
        Me.lblCOSign.Text = "Sign"
        '
        'lblCOBuilding
        '
        Me.lblCOBuilding.AutoSize = True
        Me.lblCOBuilding.Location = New System.Drawing.Point(5, 36)
        Me.lblCOBuilding.Name = "lblCOBuilding"
        Me.lblCOBuilding.Size = New System.Drawing.Size(54, 16)
        Me.lblCOBuilding.TabIndex = 0
        Me.lblCOBuilding.Text = "Building"
        '
        'lblCOPumpCanopy
        '
        Me.lblCOPumpCanopy.AutoSize = True
        Me.lblCOPumpCanopy.Location = New System.Drawing.Point(5, 111)
        Me.lblCOPumpCanopy.Name = "lblCOPumpCanopy"
        Me.lblCOPumpCanopy.Size = New System.Drawing.Size(98, 16)
        Me.lblCOPumpCanopy.TabIndex = 6
        Me.lblCOPumpCanopy.Text = "Pump / Canopy"
        '
        'lblCOContents
        '
        Me.lblCOContents.AutoSize = True
        Me.lblCOContents.Location = New System.Drawing.Point(5, 61)
        Me.lblCOContents.Name = "lblCOContents"
        Me.lblCOContents.Size = New System.Drawing.Size(60, 16)
        Me.lblCOContents.TabIndex = 2
        Me.lblCOContents.Text = "Contents"
        '
        'lblCOLossOfEarnings
        '
        Me.lblCOLossOfEarnings.AutoSize = True
        Me.lblCOLossOfEarnings.Location = New System.Drawing.Point(5, 86)
        Me.lblCOLossOfEarnings.Name = "lblCOLossOfEarnings"
        Me.lblCOLossOfEarnings.Size = New System.Drawing.Size(105, 16)
        Me.lblCOLossOfEarnings.TabIndex = 4
        Me.lblCOLossOfEarnings.Text = "Loss of Earnings"
        '
        'grpCOPropertyDetails
        '
        Me.grpCOPropertyDetails.Controls.Add(Me.lblCOYear)
        Me.grpCOPropertyDetails.Controls.Add(Me.chkCOHasAlarm)
        Me.grpCOPropertyDetails.Controls.Add(Me.txtCOOwnLease)
        Me.grpCOPropertyDetails.Controls.Add(Me.txtCOConstruction)
        Me.grpCOPropertyDetails.Controls.Add(Me.lblCOOwnLease)
        Me.grpCOPropertyDetails.Controls.Add(Me.lblCOConstruction)
        Me.grpCOPropertyDetails.Controls.Add(Me.txtCOAgeOfRoof)
        Me.grpCOPropertyDetails.Controls.Add(Me.txtCOArea)
        Me.grpCOPropertyDetails.Controls.Add(Me.txtCOYear)
        Me.grpCOPropertyDetails.Controls.Add(Me.lblCOAgeOfRoof)
        Me.grpCOPropertyDetails.Controls.Add(Me.lblCOArea)
        Me.grpCOPropertyDetails.Location = New System.Drawing.Point(251, 10)
        Me.grpCOPropertyDetails.Name = "grpCOPropertyDetails"
        Me.grpCOPropertyDetails.Size = New System.Drawing.Size(240, 167)
        Me.grpCOPropertyDetails.TabIndex = 12
        Me.grpCOPropertyDetails.TabStop = False
        Me.grpCOPropertyDetails.Text = "Property Details"
        '
        'lblCOYear
        '
        Me.lblCOYear.AutoSize = True
        Me.lblCOYear.Location = New System.Drawing.Point(5, 52)
        Me.lblCOYear.Name = "lblCOYear"
        Me.lblCOYear.Size = New System.Drawing.Size(64, 16)
        Me.lblCOYear.TabIndex = 2
        Me.lblCOYear.Text = "Year Built"
        '
        'chkCOHasAlarm
        '
        Me.chkCOHasAlarm.AutoSize = True
        Me.chkCOHasAlarm.Location = New System.Drawing.Point(164, 102)
        Me.chkCOHasAlarm.Name = "chkCOHasAlarm"
        Me.chkCOHasAlarm.Size = New System.Drawing.Size(72, 36)
        Me.chkCOHasAlarm.TabIndex = 10
        Me.chkCOHasAlarm.Text = "Alarm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "System"
        Me.MainToolTip.SetToolTip(Me.chkCOHasAlarm, "Check this if the building has an Alarm System")
        Me.chkCOHasAlarm.UseVisualStyleBackColor = True
        '
        'txtCOOwnLease
        '
        Me.txtCOOwnLease.Location = New System.Drawing.Point(107, 25)
        Me.txtCOOwnLease.Name = "txtCOOwnLease"
        Me.txtCOOwnLease.Size = New System.Drawing.Size(126, 22)
        Me.txtCOOwnLease.TabIndex = 1
        Me.MainToolTip.SetToolTip(Me.txtCOOwnLease, "Is the Property Owned or Leased?")
        '
        'txtCOConstruction
        '
        Me.txtCOConstruction.Location = New System.Drawing.Point(9, 121)
        Me.txtCOConstruction.MaxLength = 10
        Me.txtCOConstruction.Name = "txtCOConstruction"
        Me.txtCOConstruction.Size = New System.Drawing.Size(132, 22)
        Me.txtCOConstruction.TabIndex = 9
        Me.MainToolTip.SetToolTip(Me.txtCOConstruction, "Construction type of the building")
        '
        'lblCOOwnLease
        '
        Me.lblCOOwnLease.AutoSize = True
        Me.lblCOOwnLease.Location = New System.Drawing.Point(5, 27)
        Me.lblCOOwnLease.Name = "lblCOOwnLease"
        Me.lblCOOwnLease.Size = New System.Drawing.Size(102, 16)
        Me.lblCOOwnLease.TabIndex = 0
        Me.lblCOOwnLease.Text = "Owned / Leased"
        '
        'lblCOConstruction
        '
        Me.lblCOConstruction.AutoSize = True
        Me.lblCOConstruction.Location = New System.Drawing.Point(5, 102)
        Me.lblCOConstruction.Name = "lblCOConstruction"
        Me.lblCOConstruction.Size = New System.Drawing.Size(81, 16)
        Me.lblCOConstruction.TabIndex = 8
        Me.lblCOConstruction.Text = "Construction"
        '
        'txtCOAgeOfRoof
        '
        Me.txtCOAgeOfRoof.Location = New System.Drawing.Point(161, 74)
        Me.txtCOAgeOfRoof.MaxLength = 15
        Me.txtCOAgeOfRoof.Name = "txtCOAgeOfRoof"
        Me.txtCOAgeOfRoof.Size = New System.Drawing.Size(72, 22)
        Me.txtCOAgeOfRoof.TabIndex = 7
        Me.MainToolTip.SetToolTip(Me.txtCOAgeOfRoof, "Age of Roof on Property")
        '
        'txtCOArea
        '
        Me.txtCOArea.Location = New System.Drawing.Point(85, 74)
        Me.txtCOArea.MaxLength = 10
        Me.txtCOArea.Name = "txtCOArea"
        Me.txtCOArea.Size = New System.Drawing.Size(72, 22)
        Me.txtCOArea.TabIndex = 5
        Me.MainToolTip.SetToolTip(Me.txtCOArea, "Area of Property in Sqft.")
        '
        'txtCOYear
        '
        Me.txtCOYear.Location = New System.Drawing.Point(8, 74)
        Me.txtCOYear.MaxLength = 4
        Me.txtCOYear.Name = "txtCOYear"
        Me.txtCOYear.Size = New System.Drawing.Size(72, 22)
        Me.txtCOYear.TabIndex = 3
        Me.MainToolTip.SetToolTip(Me.txtCOYear, "Year building was built")
        '
        'lblCOAgeOfRoof
        '
        Me.lblCOAgeOfRoof.AutoSize = True
        Me.lblCOAgeOfRoof.Location = New System.Drawing.Point(158, 52)
        Me.lblCOAgeOfRoof.Name = "lblCOAgeOfRoof"
        Me.lblCOAgeOfRoof.Size = New System.Drawing.Size(75, 16)
        Me.lblCOAgeOfRoof.TabIndex = 6
        Me.lblCOAgeOfRoof.Text = "Age of Roof"
        '
        'lblCOArea
        '
        Me.lblCOArea.AutoSize = True
        Me.lblCOArea.Location = New System.Drawing.Point(82, 52)
        Me.lblCOArea.Name = "lblCOArea"
        Me.lblCOArea.Size = New System.Drawing.Size(35, 16)
        Me.lblCOArea.TabIndex = 4
        Me.lblCOArea.Text = "Area"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(111, 161)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(15, 16)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "$"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(111, 136)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(15, 16)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "$"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(111, 111)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(15, 16)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "$"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(111, 86)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(15, 16)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "$"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(111, 61)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(15, 16)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "$"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(111, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 16)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "$"
        '
        'tabCGLDetails
        '
        Me.tabCGLDetails.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabCGLDetails.Controls.Add(Me.txtCGLBusinessType)
        Me.tabCGLDetails.Controls.Add(Me.lblCGLBusinessType)
        Me.tabCGLDetails.Controls.Add(Me.cboCGLPersonalAndAdvertisingInjury)
        Me.tabCGLDetails.Controls.Add(Me.cboCGLFireDamage)
        Me.tabCGLDetails.Controls.Add(Me.txtCGLAnnualReceipts)
        Me.tabCGLDetails.Controls.Add(Me.lblCGLGeneralAggregate)
        Me.tabCGLDetails.Controls.Add(Me.cboCGLEachOccurrence)
        Me.tabCGLDetails.Controls.Add(Me.lblCGLEachOccurrence)
        Me.tabCGLDetails.Controls.Add(Me.lblCGLPersonalAndAdvertisingInjury)
        Me.tabCGLDetails.Controls.Add(Me.lblCGLMedical)
        Me.tabCGLDetails.Controls.Add(Me.cboCGLProductsAggregate)
        Me.tabCGLDetails.Controls.Add(Me.cboCGLMedical)
        Me.tabCGLDetails.Controls.Add(Me.lblCGLAnnualReceipts)
        Me.tabCGLDetails.Controls.Add(Me.cboCGLGeneralAggregate)
        Me.tabCGLDetails.Controls.Add(Me.lblCGLFireDamage)
        Me.tabCGLDetails.Controls.Add(Me.lblCGLProductsAggregate)
        Me.tabCGLDetails.Controls.Add(Me.Label9)
        Me.tabCGLDetails.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.tabCGLDetails.Location = New System.Drawing.Point(4, 24)
        Me.tabCGLDetails.Name = "tabCGLDetails"
        Me.tabCGLDetails.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCGLDetails.Size = New System.Drawing.Size(752, 370)
        Me.tabCGLDetails.TabIndex = 12
        Me.tabCGLDetails.Text = "CGL Details"
        Me.tabCGLDetails.UseVisualStyleBackColor = True
        '
        'txtCGLBusinessType
        '
        Me.txtCGLBusinessType.Location = New System.Drawing.Point(359, 18)
        Me.txtCGLBusinessType.MaxLength = 100
        Me.txtCGLBusinessType.Name = "txtCGLBusinessType"
        Me.txtCGLBusinessType.Size = New System.Drawing.Size(180, 22)
        Me.txtCGLBusinessType.TabIndex = 1
        Me.MainToolTip.SetToolTip(Me.txtCGLBusinessType, "Type of Business")
        '
        'lblCGLBusinessType
        '
        Me.lblCGLBusinessType.AutoSize = True
        Me.lblCGLBusinessType.Location = New System.Drawing.Point(180, 21)
        Me.lblCGLBusinessType.Name = "lblCGLBusinessType"
        Me.lblCGLBusinessType.Size = New System.Drawing.Size(107, 16)
        Me.lblCGLBusinessType.TabIndex = 0
        Me.lblCGLBusinessType.Text = "Type of Business"
        '
        'cboCGLPersonalAndAdvertisingInjury
        '
        Me.cboCGLPersonalAndAdvertisingInjury.FormattingEnabled = True
        Me.cboCGLPersonalAndAdvertisingInjury.Items.AddRange(New Object() {"$2,000,000.00", "$1,000,000.00", "$500,000.00", "$300,000.00", "$100,000.00"})
        Me.cboCGLPersonalAndAdvertisingInjury.Location = New System.Drawing.Point(359, 122)
        Me.cboCGLPersonalAndAdvertisingInjury.MaxLength = 25
        Me.cboCGLPersonalAndAdvertisingInjury.Name = "cboCGLPersonalAndAdvertisingInjury"
        Me.cboCGLPersonalAndAdvertisingInjury.Size = New System.Drawing.Size(152, 23)
        Me.cboCGLPersonalAndAdvertisingInjury.TabIndex = 7
        Me.MainToolTip.SetToolTip(Me.cboCGLPersonalAndAdvertisingInjury, "Personal & Advertising Injury Coverage Limit")
        '
        'cboCGLFireDamage
        '
        Me.cboCGLFireDamage.FormattingEnabled = True
        Me.cboCGLFireDamage.Items.AddRange(New Object() {"$100,000.00", "$50,000.00"})
        Me.cboCGLFireDamage.Location = New System.Drawing.Point(359, 182)
        Me.cboCGLFireDamage.MaxLength = 25
        Me.cboCGLFireDamage.Name = "cboCGLFireDamage"
        Me.cboCGLFireDamage.Size = New System.Drawing.Size(152, 23)
        Me.cboCGLFireDamage.TabIndex = 11
        Me.MainToolTip.SetToolTip(Me.cboCGLFireDamage, "Fire Damage coverage")
        '
        'txtCGLAnnualReceipts
        '
        Me.txtCGLAnnualReceipts.Location = New System.Drawing.Point(359, 255)
        Me.txtCGLAnnualReceipts.MaxLength = 25
        Me.txtCGLAnnualReceipts.Name = "txtCGLAnnualReceipts"
        Me.txtCGLAnnualReceipts.Size = New System.Drawing.Size(152, 22)
        Me.txtCGLAnnualReceipts.TabIndex = 15
        Me.txtCGLAnnualReceipts.Text = "0.00"
        Me.txtCGLAnnualReceipts.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MainToolTip.SetToolTip(Me.txtCGLAnnualReceipts, "Gross Annual Receipts")
        '
        'lblCGLGeneralAggregate
        '
        Me.lblCGLGeneralAggregate.AutoSize = True
        Me.lblCGLGeneralAggregate.Location = New System.Drawing.Point(180, 65)
        Me.lblCGLGeneralAggregate.Name = "lblCGLGeneralAggregate"
        Me.lblCGLGeneralAggregate.Size = New System.Drawing.Size(115, 16)
        Me.lblCGLGeneralAggregate.TabIndex = 2
        Me.lblCGLGeneralAggregate.Text = "General Aggregate"
        '
        'cboCGLEachOccurrence
        '
        Me.cboCGLEachOccurrence.FormattingEnabled = True
        Me.cboCGLEachOccurrence.Items.AddRange(New Object() {"$2,000,000.00", "$1,000,000.00", "$500,000.00", "$300,000.00", "$100,000.00"})
        Me.cboCGLEachOccurrence.Location = New System.Drawing.Point(359, 152)
        Me.cboCGLEachOccurrence.MaxLength = 25
        Me.cboCGLEachOccurrence.Name = "cboCGLEachOccurrence"
        Me.cboCGLEachOccurrence.Size = New System.Drawing.Size(152, 23)
        Me.cboCGLEachOccurrence.TabIndex = 9
        Me.MainToolTip.SetToolTip(Me.cboCGLEachOccurrence, "Maximum Amount paid per occurrence")
        '
        'lblCGLEachOccurrence
        '
        Me.lblCGLEachOccurrence.AutoSize = True
        Me.lblCGLEachOccurrence.Location = New System.Drawing.Point(180, 155)
        Me.lblCGLEachOccurrence.Name = "lblCGLEachOccurrence"
        Me.lblCGLEachOccurrence.Size = New System.Drawing.Size(109, 16)
        Me.lblCGLEachOccurrence.TabIndex = 8
        Me.lblCGLEachOccurrence.Text = "Each Occurrence"
        '
        'lblCGLPersonalAndAdvertisingInjury
        '
        Me.lblCGLPersonalAndAdvertisingInjury.AutoSize = True
        Me.lblCGLPersonalAndAdvertisingInjury.Location = New System.Drawing.Point(180, 125)
        Me.lblCGLPersonalAndAdvertisingInjury.Name = "lblCGLPersonalAndAdvertisingInjury"
        Me.lblCGLPersonalAndAdvertisingInjury.Size = New System.Drawing.Size(173, 16)
        Me.lblCGLPersonalAndAdvertisingInjury.TabIndex = 6
        Me.lblCGLPersonalAndAdvertisingInjury.Text = "Personal && Advertising Injury"
        '
        'lblCGLMedical
        '
        Me.lblCGLMedical.AutoSize = True
        Me.lblCGLMedical.Location = New System.Drawing.Point(180, 215)
        Me.lblCGLMedical.Name = "lblCGLMedical"
        Me.lblCGLMedical.Size = New System.Drawing.Size(108, 16)
        Me.lblCGLMedical.TabIndex = 12
        Me.lblCGLMedical.Text = "Medical Expense"
        '
        'cboCGLProductsAggregate
        '
        Me.cboCGLProductsAggregate.FormattingEnabled = True
        Me.cboCGLProductsAggregate.Items.AddRange(New Object() {"$2,000,000.00", "$1,000,000.00", "$500,000.00", "$300,000.00", "$100,000.00"})
        Me.cboCGLProductsAggregate.Location = New System.Drawing.Point(359, 92)
        Me.cboCGLProductsAggregate.MaxLength = 25
        Me.cboCGLProductsAggregate.Name = "cboCGLProductsAggregate"
        Me.cboCGLProductsAggregate.Size = New System.Drawing.Size(152, 23)
        Me.cboCGLProductsAggregate.TabIndex = 5
        Me.MainToolTip.SetToolTip(Me.cboCGLProductsAggregate, "Products Aggregate Coverage Limits")
        '
        'cboCGLMedical
        '
        Me.cboCGLMedical.FormattingEnabled = True
        Me.cboCGLMedical.Items.AddRange(New Object() {"$10,000.00", "$5,000.00", "$1,000.00", "$500.00"})
        Me.cboCGLMedical.Location = New System.Drawing.Point(359, 212)
        Me.cboCGLMedical.MaxLength = 25
        Me.cboCGLMedical.Name = "cboCGLMedical"
        Me.cboCGLMedical.Size = New System.Drawing.Size(152, 23)
        Me.cboCGLMedical.TabIndex = 13
        Me.MainToolTip.SetToolTip(Me.cboCGLMedical, "Medical Expense Coverage per person")
        '
        'lblCGLAnnualReceipts
        '
        Me.lblCGLAnnualReceipts.AutoSize = True
        Me.lblCGLAnnualReceipts.Location = New System.Drawing.Point(180, 258)
        Me.lblCGLAnnualReceipts.Name = "lblCGLAnnualReceipts"
        Me.lblCGLAnnualReceipts.Size = New System.Drawing.Size(103, 16)
        Me.lblCGLAnnualReceipts.TabIndex = 14
        Me.lblCGLAnnualReceipts.Text = "Annual Receipts"
        '
        'cboCGLGeneralAggregate
        '
        Me.cboCGLGeneralAggregate.FormattingEnabled = True
        Me.cboCGLGeneralAggregate.Items.AddRange(New Object() {"$2,000,000.00", "$1,000,000.00", "$500,000.00", "$300,000.00", "$100,000.00"})
        Me.cboCGLGeneralAggregate.Location = New System.Drawing.Point(359, 62)
        Me.cboCGLGeneralAggregate.MaxLength = 25
        Me.cboCGLGeneralAggregate.Name = "cboCGLGeneralAggregate"
        Me.cboCGLGeneralAggregate.Size = New System.Drawing.Size(152, 23)
        Me.cboCGLGeneralAggregate.TabIndex = 3
        Me.MainToolTip.SetToolTip(Me.cboCGLGeneralAggregate, "General Aggregate Coverage Limits")
        '
        'lblCGLFireDamage
        '
        Me.lblCGLFireDamage.AutoSize = True
        Me.lblCGLFireDamage.Location = New System.Drawing.Point(180, 185)
        Me.lblCGLFireDamage.Name = "lblCGLFireDamage"
        Me.lblCGLFireDamage.Size = New System.Drawing.Size(82, 16)
        Me.lblCGLFireDamage.TabIndex = 10
        Me.lblCGLFireDamage.Text = "Fire Damage"
        '
        'lblCGLProductsAggregate
        '
        Me.lblCGLProductsAggregate.AutoSize = True
        Me.lblCGLProductsAggregate.Location = New System.Drawing.Point(180, 95)
        Me.lblCGLProductsAggregate.Name = "lblCGLProductsAggregate"
        Me.lblCGLProductsAggregate.Size = New System.Drawing.Size(122, 16)
        Me.lblCGLProductsAggregate.TabIndex = 4
        Me.lblCGLProductsAggregate.Text = "Products Aggregate"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(346, 258)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(15, 16)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "$"
        '
        'tabHODetails
        '
        Me.tabHODetails.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabHODetails.Controls.Add(Me.grpHORatingInformation)
        Me.tabHODetails.Controls.Add(Me.grpHOCoverages)
        Me.tabHODetails.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.tabHODetails.Location = New System.Drawing.Point(4, 24)
        Me.tabHODetails.Margin = New System.Windows.Forms.Padding(0)
        Me.tabHODetails.Name = "tabHODetails"
        Me.tabHODetails.Size = New System.Drawing.Size(752, 370)
        Me.tabHODetails.TabIndex = 0
        Me.tabHODetails.Text = "HO Details"
        Me.tabHODetails.UseVisualStyleBackColor = True
        '
        'grpHORatingInformation
        '
        Me.grpHORatingInformation.Controls.Add(Me.chkHOHasReplacementCost)
        Me.grpHORatingInformation.Controls.Add(Me.txtHOAgeOfRoof)
        Me.grpHORatingInformation.Controls.Add(Me.chkHOHasFireStation)
        Me.grpHORatingInformation.Controls.Add(Me.txtHORoomLayout)
        Me.grpHORatingInformation.Controls.Add(Me.chkHOHasSwimmingPool)
        Me.grpHORatingInformation.Controls.Add(Me.chkHOHasAlarm)
        Me.grpHORatingInformation.Controls.Add(Me.txtHOArea)
        Me.grpHORatingInformation.Controls.Add(Me.cboHOConstruction)
        Me.grpHORatingInformation.Controls.Add(Me.txtHOYear)
        Me.grpHORatingInformation.Controls.Add(Me.lblHOConstruction)
        Me.grpHORatingInformation.Controls.Add(Me.lblHOAgeOfRoof)
        Me.grpHORatingInformation.Controls.Add(Me.cboHOUsage)
        Me.grpHORatingInformation.Controls.Add(Me.lblHORoomLayout)
        Me.grpHORatingInformation.Controls.Add(Me.lblHOUsage)
        Me.grpHORatingInformation.Controls.Add(Me.lblHOArea)
        Me.grpHORatingInformation.Controls.Add(Me.lblHOYear)
        Me.grpHORatingInformation.Location = New System.Drawing.Point(386, -1)
        Me.grpHORatingInformation.Name = "grpHORatingInformation"
        Me.grpHORatingInformation.Size = New System.Drawing.Size(361, 294)
        Me.grpHORatingInformation.TabIndex = 1
        Me.grpHORatingInformation.TabStop = False
        Me.grpHORatingInformation.Text = "Rating Information"
        '
        'chkHOHasReplacementCost
        '
        Me.chkHOHasReplacementCost.AutoSize = True
        Me.chkHOHasReplacementCost.Location = New System.Drawing.Point(200, 230)
        Me.chkHOHasReplacementCost.Name = "chkHOHasReplacementCost"
        Me.chkHOHasReplacementCost.Size = New System.Drawing.Size(134, 20)
        Me.chkHOHasReplacementCost.TabIndex = 15
        Me.chkHOHasReplacementCost.Text = "Replacement Cost"
        Me.MainToolTip.SetToolTip(Me.chkHOHasReplacementCost, "Check this if the property has a Replacement Cost Endorsement.")
        Me.chkHOHasReplacementCost.UseVisualStyleBackColor = True
        '
        'txtHOAgeOfRoof
        '
        Me.txtHOAgeOfRoof.Location = New System.Drawing.Point(200, 147)
        Me.txtHOAgeOfRoof.MaxLength = 15
        Me.txtHOAgeOfRoof.Name = "txtHOAgeOfRoof"
        Me.txtHOAgeOfRoof.Size = New System.Drawing.Size(117, 22)
        Me.txtHOAgeOfRoof.TabIndex = 11
        Me.MainToolTip.SetToolTip(Me.txtHOAgeOfRoof, "Age of current roof")
        '
        'chkHOHasFireStation
        '
        Me.chkHOHasFireStation.AutoSize = True
        Me.chkHOHasFireStation.Location = New System.Drawing.Point(200, 200)
        Me.chkHOHasFireStation.Name = "chkHOHasFireStation"
        Me.chkHOHasFireStation.Size = New System.Drawing.Size(94, 20)
        Me.chkHOHasFireStation.TabIndex = 14
        Me.chkHOHasFireStation.Text = "Fire Station"
        Me.MainToolTip.SetToolTip(Me.chkHOHasFireStation, "Check this if the property has a Fire Station Alarm.")
        Me.chkHOHasFireStation.UseVisualStyleBackColor = True
        '
        'txtHORoomLayout
        '
        Me.txtHORoomLayout.Location = New System.Drawing.Point(30, 147)
        Me.txtHORoomLayout.MaxLength = 50
        Me.txtHORoomLayout.Name = "txtHORoomLayout"
        Me.txtHORoomLayout.Size = New System.Drawing.Size(117, 22)
        Me.txtHORoomLayout.TabIndex = 9
        Me.MainToolTip.SetToolTip(Me.txtHORoomLayout, "Number of Rooms")
        '
        'chkHOHasSwimmingPool
        '
        Me.chkHOHasSwimmingPool.AutoSize = True
        Me.chkHOHasSwimmingPool.Location = New System.Drawing.Point(30, 230)
        Me.chkHOHasSwimmingPool.Name = "chkHOHasSwimmingPool"
        Me.chkHOHasSwimmingPool.Size = New System.Drawing.Size(117, 20)
        Me.chkHOHasSwimmingPool.TabIndex = 13
        Me.chkHOHasSwimmingPool.Text = "Swimming Pool"
        Me.MainToolTip.SetToolTip(Me.chkHOHasSwimmingPool, "Check this if the property has a Swimming Pool.")
        Me.chkHOHasSwimmingPool.UseVisualStyleBackColor = True
        '
        'chkHOHasAlarm
        '
        Me.chkHOHasAlarm.AutoSize = True
        Me.chkHOHasAlarm.Location = New System.Drawing.Point(30, 200)
        Me.chkHOHasAlarm.Name = "chkHOHasAlarm"
        Me.chkHOHasAlarm.Size = New System.Drawing.Size(113, 20)
        Me.chkHOHasAlarm.TabIndex = 12
        Me.chkHOHasAlarm.Text = "Intrusion Alarm"
        Me.MainToolTip.SetToolTip(Me.chkHOHasAlarm, "Check this if the property has an Intrusion Alarm installed.")
        Me.chkHOHasAlarm.UseVisualStyleBackColor = True
        '
        'txtHOArea
        '
        Me.txtHOArea.Location = New System.Drawing.Point(200, 95)
        Me.txtHOArea.MaxLength = 10
        Me.txtHOArea.Name = "txtHOArea"
        Me.txtHOArea.Size = New System.Drawing.Size(117, 22)
        Me.txtHOArea.TabIndex = 7
        Me.MainToolTip.SetToolTip(Me.txtHOArea, "Area of the dwelling in Sqft.")
        '
        'cboHOConstruction
        '
        Me.cboHOConstruction.FormattingEnabled = True
        Me.cboHOConstruction.Items.AddRange(New Object() {"Brick Veneer", "Hollow Brick", "Masonry", "Solid Brick", "Stucco", "Wood Frame", "Other"})
        Me.cboHOConstruction.Location = New System.Drawing.Point(200, 41)
        Me.cboHOConstruction.MaxLength = 50
        Me.cboHOConstruction.Name = "cboHOConstruction"
        Me.cboHOConstruction.Size = New System.Drawing.Size(117, 23)
        Me.cboHOConstruction.TabIndex = 3
        Me.MainToolTip.SetToolTip(Me.cboHOConstruction, "Choose the dwelling's construction type")
        '
        'txtHOYear
        '
        Me.txtHOYear.Location = New System.Drawing.Point(30, 95)
        Me.txtHOYear.MaxLength = 4
        Me.txtHOYear.Name = "txtHOYear"
        Me.txtHOYear.Size = New System.Drawing.Size(117, 22)
        Me.txtHOYear.TabIndex = 5
        Me.MainToolTip.SetToolTip(Me.txtHOYear, "The year the dwelling was constructed")
        '
        'lblHOConstruction
        '
        Me.lblHOConstruction.AutoSize = True
        Me.lblHOConstruction.Location = New System.Drawing.Point(197, 22)
        Me.lblHOConstruction.Name = "lblHOConstruction"
        Me.lblHOConstruction.Size = New System.Drawing.Size(81, 16)
        Me.lblHOConstruction.TabIndex = 2
        Me.lblHOConstruction.Text = "Construction"
        '
        'lblHOAgeOfRoof
        '
        Me.lblHOAgeOfRoof.AutoSize = True
        Me.lblHOAgeOfRoof.Location = New System.Drawing.Point(197, 129)
        Me.lblHOAgeOfRoof.Name = "lblHOAgeOfRoof"
        Me.lblHOAgeOfRoof.Size = New System.Drawing.Size(75, 16)
        Me.lblHOAgeOfRoof.TabIndex = 10
        Me.lblHOAgeOfRoof.Text = "Age of Roof"
        '
        'cboHOUsage
        '
        Me.cboHOUsage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHOUsage.FormattingEnabled = True
        Me.cboHOUsage.Location = New System.Drawing.Point(30, 41)
        Me.cboHOUsage.Name = "cboHOUsage"
        Me.cboHOUsage.Size = New System.Drawing.Size(117, 23)
        Me.cboHOUsage.TabIndex = 1
        '
        'lblHORoomLayout
        '
        Me.lblHORoomLayout.AutoSize = True
        Me.lblHORoomLayout.Location = New System.Drawing.Point(27, 129)
        Me.lblHORoomLayout.Name = "lblHORoomLayout"
        Me.lblHORoomLayout.Size = New System.Drawing.Size(49, 16)
        Me.lblHORoomLayout.TabIndex = 8
        Me.lblHORoomLayout.Text = "Rooms"
        '
        'lblHOUsage
        '
        Me.lblHOUsage.AutoSize = True
        Me.lblHOUsage.Location = New System.Drawing.Point(27, 22)
        Me.lblHOUsage.Name = "lblHOUsage"
        Me.lblHOUsage.Size = New System.Drawing.Size(45, 16)
        Me.lblHOUsage.TabIndex = 0
        Me.lblHOUsage.Text = "Usage"
        '
        'lblHOArea
        '
        Me.lblHOArea.AutoSize = True
        Me.lblHOArea.Location = New System.Drawing.Point(197, 76)
        Me.lblHOArea.Name = "lblHOArea"
        Me.lblHOArea.Size = New System.Drawing.Size(100, 16)
        Me.lblHOArea.TabIndex = 6
        Me.lblHOArea.Text = "Square Footage"
        '
        'lblHOYear
        '
        Me.lblHOYear.AutoSize = True
        Me.lblHOYear.Location = New System.Drawing.Point(27, 76)
        Me.lblHOYear.Name = "lblHOYear"
        Me.lblHOYear.Size = New System.Drawing.Size(64, 16)
        Me.lblHOYear.TabIndex = 4
        Me.lblHOYear.Text = "Year Built"
        '
        'grpHOCoverages
        '
        Me.grpHOCoverages.Controls.Add(Me.txtHOLossOfUse)
        Me.grpHOCoverages.Controls.Add(Me.lblHODeductible)
        Me.grpHOCoverages.Controls.Add(Me.cboHODeductible)
        Me.grpHOCoverages.Controls.Add(Me.lblHOLiabilityLimits)
        Me.grpHOCoverages.Controls.Add(Me.cboHOLiabilityLimits)
        Me.grpHOCoverages.Controls.Add(Me.lblHOLossOfUse)
        Me.grpHOCoverages.Controls.Add(Me.lblHOMedical)
        Me.grpHOCoverages.Controls.Add(Me.lblHOPolicyType)
        Me.grpHOCoverages.Controls.Add(Me.cboHOPolicyType)
        Me.grpHOCoverages.Controls.Add(Me.txtHOAddlStructure)
        Me.grpHOCoverages.Controls.Add(Me.cboHOMedical)
        Me.grpHOCoverages.Controls.Add(Me.lblHOAddlStructure)
        Me.grpHOCoverages.Controls.Add(Me.txtHOContents)
        Me.grpHOCoverages.Controls.Add(Me.lblHOContents)
        Me.grpHOCoverages.Controls.Add(Me.txtHODwelling)
        Me.grpHOCoverages.Controls.Add(Me.lblHODwelling)
        Me.grpHOCoverages.Controls.Add(Me.Label10)
        Me.grpHOCoverages.Controls.Add(Me.Label13)
        Me.grpHOCoverages.Controls.Add(Me.Label12)
        Me.grpHOCoverages.Controls.Add(Me.Label11)
        Me.grpHOCoverages.Location = New System.Drawing.Point(3, -1)
        Me.grpHOCoverages.Name = "grpHOCoverages"
        Me.grpHOCoverages.Size = New System.Drawing.Size(378, 294)
        Me.grpHOCoverages.TabIndex = 0
        Me.grpHOCoverages.TabStop = False
        Me.grpHOCoverages.Text = "Coverages"
        '
        'txtHOLossOfUse
        '
        Me.txtHOLossOfUse.Location = New System.Drawing.Point(23, 251)
        Me.txtHOLossOfUse.MaxLength = 25
        Me.txtHOLossOfUse.Name = "txtHOLossOfUse"
        Me.txtHOLossOfUse.Size = New System.Drawing.Size(148, 22)
        Me.txtHOLossOfUse.TabIndex = 9
        Me.txtHOLossOfUse.Text = "0.00"
        Me.txtHOLossOfUse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MainToolTip.SetToolTip(Me.txtHOLossOfUse, "Coverage Limit on loss of Use of Property")
        '
        'lblHODeductible
        '
        Me.lblHODeductible.AutoSize = True
        Me.lblHODeductible.Location = New System.Drawing.Point(209, 180)
        Me.lblHODeductible.Name = "lblHODeductible"
        Me.lblHODeductible.Size = New System.Drawing.Size(69, 16)
        Me.lblHODeductible.TabIndex = 14
        Me.lblHODeductible.Text = "Deductible"
        '
        'cboHODeductible
        '
        Me.cboHODeductible.FormattingEnabled = True
        Me.cboHODeductible.Items.AddRange(New Object() {"$1000.00", "$2000.00", "$2500.00"})
        Me.cboHODeductible.Location = New System.Drawing.Point(212, 199)
        Me.cboHODeductible.MaxLength = 25
        Me.cboHODeductible.Name = "cboHODeductible"
        Me.cboHODeductible.Size = New System.Drawing.Size(148, 23)
        Me.cboHODeductible.TabIndex = 15
        Me.MainToolTip.SetToolTip(Me.cboHODeductible, "Coverage Deductible")
        '
        'lblHOLiabilityLimits
        '
        Me.lblHOLiabilityLimits.AutoSize = True
        Me.lblHOLiabilityLimits.Location = New System.Drawing.Point(209, 76)
        Me.lblHOLiabilityLimits.Name = "lblHOLiabilityLimits"
        Me.lblHOLiabilityLimits.Size = New System.Drawing.Size(91, 16)
        Me.lblHOLiabilityLimits.TabIndex = 10
        Me.lblHOLiabilityLimits.Text = "Liability Limits"
        '
        'cboHOLiabilityLimits
        '
        Me.cboHOLiabilityLimits.FormattingEnabled = True
        Me.cboHOLiabilityLimits.Items.AddRange(New Object() {"$25,000.00", "$50,000.00", "$100,000.00", "$300,000.00", "$500,000.00", "$1,000,000.00"})
        Me.cboHOLiabilityLimits.Location = New System.Drawing.Point(212, 95)
        Me.cboHOLiabilityLimits.MaxLength = 25
        Me.cboHOLiabilityLimits.Name = "cboHOLiabilityLimits"
        Me.cboHOLiabilityLimits.Size = New System.Drawing.Size(148, 23)
        Me.cboHOLiabilityLimits.TabIndex = 11
        Me.MainToolTip.SetToolTip(Me.cboHOLiabilityLimits, "Personal Liability each occurrence")
        '
        'lblHOLossOfUse
        '
        Me.lblHOLossOfUse.AutoSize = True
        Me.lblHOLossOfUse.Location = New System.Drawing.Point(20, 232)
        Me.lblHOLossOfUse.Name = "lblHOLossOfUse"
        Me.lblHOLossOfUse.Size = New System.Drawing.Size(77, 16)
        Me.lblHOLossOfUse.TabIndex = 8
        Me.lblHOLossOfUse.Text = "Loss of Use"
        '
        'lblHOMedical
        '
        Me.lblHOMedical.AutoSize = True
        Me.lblHOMedical.Location = New System.Drawing.Point(209, 129)
        Me.lblHOMedical.Name = "lblHOMedical"
        Me.lblHOMedical.Size = New System.Drawing.Size(116, 16)
        Me.lblHOMedical.TabIndex = 12
        Me.lblHOMedical.Text = "Medical Payments"
        '
        'lblHOPolicyType
        '
        Me.lblHOPolicyType.AutoSize = True
        Me.lblHOPolicyType.Location = New System.Drawing.Point(20, 22)
        Me.lblHOPolicyType.Name = "lblHOPolicyType"
        Me.lblHOPolicyType.Size = New System.Drawing.Size(75, 16)
        Me.lblHOPolicyType.TabIndex = 0
        Me.lblHOPolicyType.Text = "Policy Type"
        '
        'cboHOPolicyType
        '
        Me.cboHOPolicyType.FormattingEnabled = True
        Me.cboHOPolicyType.Items.AddRange(New Object() {"HO-A or HO-1", "HO-B or HO-2", "HO-3", "HO-4", "Limited HO-8", "Dwelling Fire", "T1", "T6"})
        Me.cboHOPolicyType.Location = New System.Drawing.Point(23, 41)
    End Sub

End Class
