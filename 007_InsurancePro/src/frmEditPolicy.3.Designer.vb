Partial Class frmEditPolicy
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
		Dim GridViewDateTimeColumn1 As Telerik.WinControls.UI.GridViewDateTimeColumn = New Telerik.WinControls.UI.GridViewDateTimeColumn()
		Dim GridViewComboBoxColumn2 As Telerik.WinControls.UI.GridViewComboBoxColumn = New Telerik.WinControls.UI.GridViewComboBoxColumn()
		Dim GridViewTextBoxColumn1 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
		Dim GridViewTextBoxColumn2 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
		Dim GridViewTextBoxColumn3 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
		Dim GridViewCheckBoxColumn2 As Telerik.WinControls.UI.GridViewCheckBoxColumn = New Telerik.WinControls.UI.GridViewCheckBoxColumn()
		Dim GridSortField1 As Telerik.WinControls.UI.GridSortField = New Telerik.WinControls.UI.GridSortField()
		Me.cboHOPolicyType.MaxLength = 50
		Me.cboHOPolicyType.Name = "cboHOPolicyType"
		Me.cboHOPolicyType.Size = New System.Drawing.Size(148, 23)
		Me.cboHOPolicyType.TabIndex = 1
		Me.MainToolTip.SetToolTip(Me.cboHOPolicyType, "Select the type of Homeowner's Covereage")
		Me.txtHOAddlStructure.Location = New System.Drawing.Point(23, 199)
		Me.txtHOAddlStructure.MaxLength = 25
		Me.txtHOAddlStructure.Name = "txtHOAddlStructure"
		Me.txtHOAddlStructure.Size = New System.Drawing.Size(148, 22)
		Me.txtHOAddlStructure.TabIndex = 7
		Me.txtHOAddlStructure.Text = "0.00"
		Me.txtHOAddlStructure.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.MainToolTip.SetToolTip(Me.txtHOAddlStructure, "Coverage Limit on any additional structures")
		Me.cboHOMedical.FormattingEnabled = True
		Me.cboHOMedical.Items.AddRange(New Object() {"$0.00", "$500.00", "$1,000.00", "$2,000.00", "$5,000.00"})
		Me.cboHOMedical.Location = New System.Drawing.Point(212, 147)
		Me.cboHOMedical.MaxLength = 25
		Me.cboHOMedical.Name = "cboHOMedical"
		Me.cboHOMedical.Size = New System.Drawing.Size(148, 23)
		Me.cboHOMedical.TabIndex = 13
		Me.MainToolTip.SetToolTip(Me.cboHOMedical, "Medical Payments each person")
		Me.lblHOAddlStructure.AutoSize = True
		Me.lblHOAddlStructure.Location = New System.Drawing.Point(20, 180)
		Me.lblHOAddlStructure.Name = "lblHOAddlStructure"
		Me.lblHOAddlStructure.Size = New System.Drawing.Size(122, 16)
		Me.lblHOAddlStructure.TabIndex = 6
		Me.lblHOAddlStructure.Text = "Additional Structure"
		Me.txtHOContents.Location = New System.Drawing.Point(23, 147)
		Me.txtHOContents.MaxLength = 25
		Me.txtHOContents.Name = "txtHOContents"
		Me.txtHOContents.Size = New System.Drawing.Size(148, 22)
		Me.txtHOContents.TabIndex = 5
		Me.txtHOContents.Text = "0.00"
		Me.txtHOContents.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.MainToolTip.SetToolTip(Me.txtHOContents, "Contents Coverage Limit")
		Me.lblHOContents.AutoSize = True
		Me.lblHOContents.Location = New System.Drawing.Point(20, 129)
		Me.lblHOContents.Name = "lblHOContents"
		Me.lblHOContents.Size = New System.Drawing.Size(60, 16)
		Me.lblHOContents.TabIndex = 4
		Me.lblHOContents.Text = "Contents"
		Me.txtHODwelling.Location = New System.Drawing.Point(23, 95)
		Me.txtHODwelling.MaxLength = 25
		Me.txtHODwelling.Name = "txtHODwelling"
		Me.txtHODwelling.Size = New System.Drawing.Size(148, 22)
		Me.txtHODwelling.TabIndex = 3
		Me.txtHODwelling.Text = "0.00"
		Me.txtHODwelling.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.MainToolTip.SetToolTip(Me.txtHODwelling, "Coverage Limits on Dwelling / Building")
		Me.lblHODwelling.AutoSize = True
		Me.lblHODwelling.Location = New System.Drawing.Point(20, 76)
		Me.lblHODwelling.Name = "lblHODwelling"
		Me.lblHODwelling.Size = New System.Drawing.Size(114, 16)
		Me.lblHODwelling.TabIndex = 2
		Me.lblHODwelling.Text = "Dwelling / Building"
		Me.Label10.AutoSize = True
		Me.Label10.Location = New System.Drawing.Point(9, 98)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(15, 16)
		Me.Label10.TabIndex = 16
		Me.Label10.Text = "$"
		Me.Label13.AutoSize = True
		Me.Label13.Location = New System.Drawing.Point(9, 254)
		Me.Label13.Name = "Label13"
		Me.Label13.Size = New System.Drawing.Size(15, 16)
		Me.Label13.TabIndex = 19
		Me.Label13.Text = "$"
		Me.Label12.AutoSize = True
		Me.Label12.Location = New System.Drawing.Point(9, 202)
		Me.Label12.Name = "Label12"
		Me.Label12.Size = New System.Drawing.Size(15, 16)
		Me.Label12.TabIndex = 18
		Me.Label12.Text = "$"
		Me.Label11.AutoSize = True
		Me.Label11.Location = New System.Drawing.Point(9, 150)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(15, 16)
		Me.Label11.TabIndex = 17
		Me.Label11.Text = "$"
		Me.tabMHDetails.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.tabMHDetails.Controls.Add(Me.grpMHRatingInformation)
		Me.tabMHDetails.Controls.Add(Me.grpMHCoverages)
		Me.tabMHDetails.Font = New System.Drawing.Font("Arial", 9.25!)
		Me.tabMHDetails.Location = New System.Drawing.Point(4, 24)
		Me.tabMHDetails.Name = "tabMHDetails"
		Me.tabMHDetails.Padding = New System.Windows.Forms.Padding(3)
		Me.tabMHDetails.Size = New System.Drawing.Size(752, 370)
		Me.tabMHDetails.TabIndex = 14
		Me.tabMHDetails.Text = "MH Details"
		Me.tabMHDetails.UseVisualStyleBackColor = True
		Me.grpMHRatingInformation.Controls.Add(Me.chkMHInsideCityLimits)
		Me.grpMHRatingInformation.Controls.Add(Me.txtMHFirePlace)
		Me.grpMHRatingInformation.Controls.Add(Me.txtMHSkirted)
		Me.grpMHRatingInformation.Controls.Add(Me.txtMHParkName)
		Me.grpMHRatingInformation.Controls.Add(Me.txtMHModel)
		Me.grpMHRatingInformation.Controls.Add(Me.txtMHMake)
		Me.grpMHRatingInformation.Controls.Add(Me.txtMHSidingType)
		Me.grpMHRatingInformation.Controls.Add(Me.txtMHTiedDown)
		Me.grpMHRatingInformation.Controls.Add(Me.txtMHLengthWidth)
		Me.grpMHRatingInformation.Controls.Add(Me.txtMHYear)
		Me.grpMHRatingInformation.Controls.Add(Me.lblMHFirePlace)
		Me.grpMHRatingInformation.Controls.Add(Me.lblMHSkirted)
		Me.grpMHRatingInformation.Controls.Add(Me.lblMHParkName)
		Me.grpMHRatingInformation.Controls.Add(Me.lblMHModel)
		Me.grpMHRatingInformation.Controls.Add(Me.lblMHMake)
		Me.grpMHRatingInformation.Controls.Add(Me.lblMHSidingType)
		Me.grpMHRatingInformation.Controls.Add(Me.lblMHLengthWidth)
		Me.grpMHRatingInformation.Controls.Add(Me.lblMHTiedDown)
		Me.grpMHRatingInformation.Controls.Add(Me.lblMHYear)
		Me.grpMHRatingInformation.Location = New System.Drawing.Point(386, -1)
		Me.grpMHRatingInformation.Name = "grpMHRatingInformation"
		Me.grpMHRatingInformation.Size = New System.Drawing.Size(361, 294)
		Me.grpMHRatingInformation.TabIndex = 1
		Me.grpMHRatingInformation.TabStop = False
		Me.grpMHRatingInformation.Text = "Rating Information"
		Me.chkMHInsideCityLimits.AutoSize = True
		Me.chkMHInsideCityLimits.Location = New System.Drawing.Point(23, 261)
		Me.chkMHInsideCityLimits.Name = "chkMHInsideCityLimits"
		Me.chkMHInsideCityLimits.Size = New System.Drawing.Size(127, 20)
		Me.chkMHInsideCityLimits.TabIndex = 18
		Me.chkMHInsideCityLimits.Text = "Inside City Limits"
		Me.chkMHInsideCityLimits.UseVisualStyleBackColor = True
		Me.txtMHFirePlace.Location = New System.Drawing.Point(193, 233)
		Me.txtMHFirePlace.MaxLength = 50
		Me.txtMHFirePlace.Name = "txtMHFirePlace"
		Me.txtMHFirePlace.Size = New System.Drawing.Size(140, 22)
		Me.txtMHFirePlace.TabIndex = 17
		Me.txtMHSkirted.Location = New System.Drawing.Point(23, 233)
		Me.txtMHSkirted.MaxLength = 50
		Me.txtMHSkirted.Name = "txtMHSkirted"
		Me.txtMHSkirted.Size = New System.Drawing.Size(140, 22)
		Me.txtMHSkirted.TabIndex = 15
		Me.txtMHParkName.Location = New System.Drawing.Point(23, 182)
		Me.txtMHParkName.MaxLength = 200
		Me.txtMHParkName.Name = "txtMHParkName"
		Me.txtMHParkName.Size = New System.Drawing.Size(310, 22)
		Me.txtMHParkName.TabIndex = 13
		Me.txtMHModel.Location = New System.Drawing.Point(193, 41)
		Me.txtMHModel.MaxLength = 200
		Me.txtMHModel.Name = "txtMHModel"
		Me.txtMHModel.Size = New System.Drawing.Size(140, 22)
		Me.txtMHModel.TabIndex = 3
		Me.txtMHMake.Location = New System.Drawing.Point(23, 41)
		Me.txtMHMake.MaxLength = 200
		Me.txtMHMake.Name = "txtMHMake"
		Me.txtMHMake.Size = New System.Drawing.Size(140, 22)
		Me.txtMHMake.TabIndex = 1
		Me.txtMHSidingType.Location = New System.Drawing.Point(193, 135)
		Me.txtMHSidingType.MaxLength = 200
		Me.txtMHSidingType.Name = "txtMHSidingType"
		Me.txtMHSidingType.Size = New System.Drawing.Size(140, 22)
		Me.txtMHSidingType.TabIndex = 11
		Me.txtMHTiedDown.Location = New System.Drawing.Point(23, 135)
		Me.txtMHTiedDown.MaxLength = 50
		Me.txtMHTiedDown.Name = "txtMHTiedDown"
		Me.txtMHTiedDown.Size = New System.Drawing.Size(140, 22)
		Me.txtMHTiedDown.TabIndex = 9
		Me.txtMHLengthWidth.Location = New System.Drawing.Point(193, 88)
		Me.txtMHLengthWidth.MaxLength = 200
		Me.txtMHLengthWidth.Name = "txtMHLengthWidth"
		Me.txtMHLengthWidth.Size = New System.Drawing.Size(140, 22)
		Me.txtMHLengthWidth.TabIndex = 7
		Me.txtMHYear.Location = New System.Drawing.Point(23, 88)
		Me.txtMHYear.MaxLength = 4
		Me.txtMHYear.Name = "txtMHYear"
		Me.txtMHYear.Size = New System.Drawing.Size(140, 22)
		Me.txtMHYear.TabIndex = 5
		Me.lblMHFirePlace.AutoSize = True
		Me.lblMHFirePlace.Location = New System.Drawing.Point(190, 214)
		Me.lblMHFirePlace.Name = "lblMHFirePlace"
		Me.lblMHFirePlace.Size = New System.Drawing.Size(67, 16)
		Me.lblMHFirePlace.TabIndex = 16
		Me.lblMHFirePlace.Text = "Fire Place"
		Me.lblMHSkirted.AutoSize = True
		Me.lblMHSkirted.Location = New System.Drawing.Point(20, 214)
		Me.lblMHSkirted.Name = "lblMHSkirted"
		Me.lblMHSkirted.Size = New System.Drawing.Size(49, 16)
		Me.lblMHSkirted.TabIndex = 14
		Me.lblMHSkirted.Text = "Skirted"
		Me.lblMHParkName.AutoSize = True
		Me.lblMHParkName.Location = New System.Drawing.Point(20, 163)
		Me.lblMHParkName.Name = "lblMHParkName"
		Me.lblMHParkName.Size = New System.Drawing.Size(73, 16)
		Me.lblMHParkName.TabIndex = 12
		Me.lblMHParkName.Text = "Park Name"
		Me.lblMHModel.AutoSize = True
		Me.lblMHModel.Location = New System.Drawing.Point(190, 22)
		Me.lblMHModel.Name = "lblMHModel"
		Me.lblMHModel.Size = New System.Drawing.Size(43, 16)
		Me.lblMHModel.TabIndex = 2
		Me.lblMHModel.Text = "Model"
		Me.lblMHMake.AutoSize = True
		Me.lblMHMake.Location = New System.Drawing.Point(20, 22)
		Me.lblMHMake.Name = "lblMHMake"
		Me.lblMHMake.Size = New System.Drawing.Size(40, 16)
		Me.lblMHMake.TabIndex = 0
		Me.lblMHMake.Text = "Make"
		Me.lblMHSidingType.AutoSize = True
		Me.lblMHSidingType.Location = New System.Drawing.Point(190, 116)
		Me.lblMHSidingType.Name = "lblMHSidingType"
		Me.lblMHSidingType.Size = New System.Drawing.Size(89, 16)
		Me.lblMHSidingType.TabIndex = 10
		Me.lblMHSidingType.Text = "Type of Siding"
		Me.lblMHLengthWidth.AutoSize = True
		Me.lblMHLengthWidth.Location = New System.Drawing.Point(190, 70)
		Me.lblMHLengthWidth.Name = "lblMHLengthWidth"
		Me.lblMHLengthWidth.Size = New System.Drawing.Size(96, 16)
		Me.lblMHLengthWidth.TabIndex = 6
		Me.lblMHLengthWidth.Text = "Length x Width"
		Me.lblMHTiedDown.AutoSize = True
		Me.lblMHTiedDown.Location = New System.Drawing.Point(20, 116)
		Me.lblMHTiedDown.Name = "lblMHTiedDown"
		Me.lblMHTiedDown.Size = New System.Drawing.Size(68, 16)
		Me.lblMHTiedDown.TabIndex = 8
		Me.lblMHTiedDown.Text = "Tied Down"
		Me.lblMHYear.AutoSize = True
		Me.lblMHYear.Location = New System.Drawing.Point(20, 70)
		Me.lblMHYear.Name = "lblMHYear"
		Me.lblMHYear.Size = New System.Drawing.Size(64, 16)
		Me.lblMHYear.TabIndex = 4
		Me.lblMHYear.Text = "Year Built"
		Me.grpMHCoverages.Controls.Add(Me.txtMHReplacementCost)
		Me.grpMHCoverages.Controls.Add(Me.lblMHReplacementCost)
		Me.grpMHCoverages.Controls.Add(Me.txtMHAdjacentStructure)
		Me.grpMHCoverages.Controls.Add(Me.lblMHDeductible)
		Me.grpMHCoverages.Controls.Add(Me.cboMHDeductible)
		Me.grpMHCoverages.Controls.Add(Me.lblMHLiability)
		Me.grpMHCoverages.Controls.Add(Me.cboMHLiability)
		Me.grpMHCoverages.Controls.Add(Me.lblMHAdjacentStructure)
		Me.grpMHCoverages.Controls.Add(Me.lblMHFlood)
		Me.grpMHCoverages.Controls.Add(Me.txtMHTheft)
		Me.grpMHCoverages.Controls.Add(Me.cboMHFlood)
		Me.grpMHCoverages.Controls.Add(Me.lblMHTheft)
		Me.grpMHCoverages.Controls.Add(Me.txtMHContents)
		Me.grpMHCoverages.Controls.Add(Me.lblMHContents)
		Me.grpMHCoverages.Controls.Add(Me.txtMHValue)
		Me.grpMHCoverages.Controls.Add(Me.lblMHValue)
		Me.grpMHCoverages.Controls.Add(Me.Label18)
		Me.grpMHCoverages.Controls.Add(Me.Label17)
		Me.grpMHCoverages.Controls.Add(Me.Label16)
		Me.grpMHCoverages.Controls.Add(Me.Label15)
		Me.grpMHCoverages.Controls.Add(Me.Label14)
		Me.grpMHCoverages.Location = New System.Drawing.Point(3, -1)
		Me.grpMHCoverages.Name = "grpMHCoverages"
		Me.grpMHCoverages.Size = New System.Drawing.Size(378, 294)
		Me.grpMHCoverages.TabIndex = 0
		Me.grpMHCoverages.TabStop = False
		Me.grpMHCoverages.Text = "Coverages"
		Me.txtMHReplacementCost.Location = New System.Drawing.Point(26, 233)
		Me.txtMHReplacementCost.MaxLength = 25
		Me.txtMHReplacementCost.Name = "txtMHReplacementCost"
		Me.txtMHReplacementCost.Size = New System.Drawing.Size(148, 22)
		Me.txtMHReplacementCost.TabIndex = 9
		Me.txtMHReplacementCost.Text = "0.00"
		Me.txtMHReplacementCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.lblMHReplacementCost.AutoSize = True
		Me.lblMHReplacementCost.Location = New System.Drawing.Point(23, 214)
		Me.lblMHReplacementCost.Name = "lblMHReplacementCost"
		Me.lblMHReplacementCost.Size = New System.Drawing.Size(115, 16)
		Me.lblMHReplacementCost.TabIndex = 8
		Me.lblMHReplacementCost.Text = "Replacement Cost"
		Me.txtMHAdjacentStructure.Location = New System.Drawing.Point(26, 182)
		Me.txtMHAdjacentStructure.MaxLength = 25
		Me.txtMHAdjacentStructure.Name = "txtMHAdjacentStructure"
		Me.txtMHAdjacentStructure.Size = New System.Drawing.Size(148, 22)
		Me.txtMHAdjacentStructure.TabIndex = 7
		Me.txtMHAdjacentStructure.Text = "0.00"
		Me.txtMHAdjacentStructure.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.lblMHDeductible.AutoSize = True
		Me.lblMHDeductible.Location = New System.Drawing.Point(209, 116)
		Me.lblMHDeductible.Name = "lblMHDeductible"
		Me.lblMHDeductible.Size = New System.Drawing.Size(69, 16)
		Me.lblMHDeductible.TabIndex = 14
		Me.lblMHDeductible.Text = "Deductible"
		Me.cboMHDeductible.FormattingEnabled = True
		Me.cboMHDeductible.Items.AddRange(New Object() {"$1000.00", "$2000.00", "$2500.00"})
		Me.cboMHDeductible.Location = New System.Drawing.Point(212, 135)
		Me.cboMHDeductible.MaxLength = 25
		Me.cboMHDeductible.Name = "cboMHDeductible"
		Me.cboMHDeductible.Size = New System.Drawing.Size(148, 23)
		Me.cboMHDeductible.TabIndex = 15
		Me.lblMHLiability.AutoSize = True
		Me.lblMHLiability.Location = New System.Drawing.Point(209, 22)
		Me.lblMHLiability.Name = "lblMHLiability"
		Me.lblMHLiability.Size = New System.Drawing.Size(91, 16)
		Me.lblMHLiability.TabIndex = 10
		Me.lblMHLiability.Text = "Liability Limits"
		Me.cboMHLiability.FormattingEnabled = True
		Me.cboMHLiability.Items.AddRange(New Object() {"$25,000.00", "$50,000.00", "$100,000.00", "$300,000.00", "$500,000.00", "$1,000,000.00"})
		Me.cboMHLiability.Location = New System.Drawing.Point(212, 41)
		Me.cboMHLiability.MaxLength = 25
		Me.cboMHLiability.Name = "cboMHLiability"
		Me.cboMHLiability.Size = New System.Drawing.Size(148, 23)
		Me.cboMHLiability.TabIndex = 11
		Me.lblMHAdjacentStructure.AutoSize = True
		Me.lblMHAdjacentStructure.Location = New System.Drawing.Point(23, 163)
		Me.lblMHAdjacentStructure.Name = "lblMHAdjacentStructure"
		Me.lblMHAdjacentStructure.Size = New System.Drawing.Size(116, 16)
		Me.lblMHAdjacentStructure.TabIndex = 6
		Me.lblMHAdjacentStructure.Text = "Adjacent Structure"
		Me.lblMHFlood.AutoSize = True
		Me.lblMHFlood.Location = New System.Drawing.Point(209, 70)
		Me.lblMHFlood.Name = "lblMHFlood"
		Me.lblMHFlood.Size = New System.Drawing.Size(40, 16)
		Me.lblMHFlood.TabIndex = 12
		Me.lblMHFlood.Text = "Flood"
		Me.txtMHTheft.Location = New System.Drawing.Point(26, 135)
		Me.txtMHTheft.MaxLength = 25
		Me.txtMHTheft.Name = "txtMHTheft"
		Me.txtMHTheft.Size = New System.Drawing.Size(148, 22)
		Me.txtMHTheft.TabIndex = 5
		Me.txtMHTheft.Text = "0.00"
		Me.txtMHTheft.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.cboMHFlood.Font = New System.Drawing.Font("Arial", 9.25!)
		Me.cboMHFlood.FormattingEnabled = True
		Me.cboMHFlood.Items.AddRange(New Object() {"$500.00", "$1,000.00", "$2,000.00", "$5,000.00"})
		Me.cboMHFlood.Location = New System.Drawing.Point(212, 88)
		Me.cboMHFlood.MaxLength = 25
		Me.cboMHFlood.Name = "cboMHFlood"
		Me.cboMHFlood.Size = New System.Drawing.Size(148, 23)
		Me.cboMHFlood.TabIndex = 13
		Me.lblMHTheft.AutoSize = True
		Me.lblMHTheft.Location = New System.Drawing.Point(23, 116)
		Me.lblMHTheft.Name = "lblMHTheft"
		Me.lblMHTheft.Size = New System.Drawing.Size(36, 16)
		Me.lblMHTheft.TabIndex = 4
		Me.lblMHTheft.Text = "Theft"
		Me.txtMHContents.Location = New System.Drawing.Point(26, 88)
		Me.txtMHContents.MaxLength = 25
		Me.txtMHContents.Name = "txtMHContents"
		Me.txtMHContents.Size = New System.Drawing.Size(148, 22)
		Me.txtMHContents.TabIndex = 3
		Me.txtMHContents.Text = "0.00"
		Me.txtMHContents.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.lblMHContents.AutoSize = True
		Me.lblMHContents.Location = New System.Drawing.Point(23, 70)
		Me.lblMHContents.Name = "lblMHContents"
		Me.lblMHContents.Size = New System.Drawing.Size(60, 16)
		Me.lblMHContents.TabIndex = 2
		Me.lblMHContents.Text = "Contents"
		Me.txtMHValue.Location = New System.Drawing.Point(26, 41)
		Me.txtMHValue.MaxLength = 25
		Me.txtMHValue.Name = "txtMHValue"
		Me.txtMHValue.Size = New System.Drawing.Size(148, 22)
		Me.txtMHValue.TabIndex = 1
		Me.txtMHValue.Text = "0.00"
		Me.txtMHValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.lblMHValue.AutoSize = True
		Me.lblMHValue.Location = New System.Drawing.Point(23, 22)
		Me.lblMHValue.Name = "lblMHValue"
		Me.lblMHValue.Size = New System.Drawing.Size(40, 16)
		Me.lblMHValue.TabIndex = 0
		Me.lblMHValue.Text = "Value"
		Me.Label18.AutoSize = True
		Me.Label18.Font = New System.Drawing.Font("Arial", 9.25!)
		Me.Label18.Location = New System.Drawing.Point(13, 236)
		Me.Label18.Name = "Label18"
		Me.Label18.Size = New System.Drawing.Size(15, 16)
		Me.Label18.TabIndex = 20
		Me.Label18.Text = "$"
		Me.Label17.AutoSize = True
		Me.Label17.Font = New System.Drawing.Font("Arial", 9.25!)
		Me.Label17.Location = New System.Drawing.Point(13, 185)
		Me.Label17.Name = "Label17"
		Me.Label17.Size = New System.Drawing.Size(15, 16)
		Me.Label17.TabIndex = 19
		Me.Label17.Text = "$"
		Me.Label16.AutoSize = True
		Me.Label16.Font = New System.Drawing.Font("Arial", 9.25!)
		Me.Label16.Location = New System.Drawing.Point(13, 138)
		Me.Label16.Name = "Label16"
		Me.Label16.Size = New System.Drawing.Size(15, 16)
		Me.Label16.TabIndex = 18
		Me.Label16.Text = "$"
		Me.Label15.AutoSize = True
		Me.Label15.Font = New System.Drawing.Font("Arial", 9.25!)
		Me.Label15.Location = New System.Drawing.Point(13, 91)
		Me.Label15.Name = "Label15"
		Me.Label15.Size = New System.Drawing.Size(15, 16)
		Me.Label15.TabIndex = 17
		Me.Label15.Text = "$"
		Me.Label14.AutoSize = True
		Me.Label14.Font = New System.Drawing.Font("Arial", 9.25!)
		Me.Label14.Location = New System.Drawing.Point(13, 44)
		Me.Label14.Name = "Label14"
		Me.Label14.Size = New System.Drawing.Size(15, 16)
		Me.Label14.TabIndex = 16
		Me.Label14.Text = "$"
		Me.tabDrivers.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.tabDrivers.Controls.Add(Me.pnlDriver)
		Me.tabDrivers.Controls.Add(Me.pnlDriverList)
		Me.tabDrivers.Font = New System.Drawing.Font("Arial", 9.25!)
		Me.tabDrivers.Location = New System.Drawing.Point(4, 24)
		Me.tabDrivers.Name = "tabDrivers"
		Me.tabDrivers.Padding = New System.Windows.Forms.Padding(3)
		Me.tabDrivers.Size = New System.Drawing.Size(752, 370)
		Me.tabDrivers.TabIndex = 4
		Me.tabDrivers.Text = "Drivers"
		Me.tabDrivers.UseVisualStyleBackColor = True
		Me.pnlDriver.Controls.Add(Me.chkDrvSR22)
		Me.pnlDriver.Controls.Add(Me.txtDrvOccIndustry)
		Me.pnlDriver.Controls.Add(Me.Label52)
		Me.pnlDriver.Controls.Add(Me.txtDrvOccup)
		Me.pnlDriver.Controls.Add(Me.Label51)
		Me.pnlDriver.Controls.Add(Me.cboDrvEdLevel)
		Me.pnlDriver.Controls.Add(Me.Label50)
		Me.pnlDriver.Controls.Add(Me.txtDrvCellPhone)
		Me.pnlDriver.Controls.Add(Me.Label46)
		Me.pnlDriver.Controls.Add(Me.btnDrLicense)
		Me.pnlDriver.Controls.Add(Me.btnDriverSSN)
		Me.pnlDriver.Controls.Add(Me.pnlViolations)
		Me.pnlDriver.Controls.Add(Me.chkDrvExcluded)
		Me.pnlDriver.Controls.Add(Me.lblDrvInstructions)
		Me.pnlDriver.Controls.Add(Me.txtDrvSSN)
		Me.pnlDriver.Controls.Add(Me.cboDrvYearsLicensed)
		Me.pnlDriver.Controls.Add(Me.lblDrvYearsLicensed)
		Me.pnlDriver.Controls.Add(Me.lblDrvStateLicensed)
		Me.pnlDriver.Controls.Add(Me.cboDrvStateLicensed)
		Me.pnlDriver.Controls.Add(Me.txtDrvDriverLicense)
		Me.pnlDriver.Controls.Add(Me.lblDrvDriverLicense)
		Me.pnlDriver.Controls.Add(Me.lblDrvSSN)
		Me.pnlDriver.Controls.Add(Me.txtDrvAge)
		Me.pnlDriver.Controls.Add(Me.lblDrvAge)
		Me.pnlDriver.Controls.Add(Me.cboDrvRelation)
		Me.pnlDriver.Controls.Add(Me.lblDrvRelation)
		Me.pnlDriver.Controls.Add(Me.cboDrvMarital)
		Me.pnlDriver.Controls.Add(Me.lblDrvMarital)
		Me.pnlDriver.Controls.Add(Me.cboDrvGender)
		Me.pnlDriver.Controls.Add(Me.lblDrvGender)
		Me.pnlDriver.Controls.Add(Me.dtpDrvDateOfBirth)
		Me.pnlDriver.Controls.Add(Me.lblDrvDateOfBirth)
		Me.pnlDriver.Controls.Add(Me.txtDrvLastName)
		Me.pnlDriver.Controls.Add(Me.lblDrvLastName)
		Me.pnlDriver.Controls.Add(Me.txtDrvFirstName)
		Me.pnlDriver.Controls.Add(Me.lblDrvFirstName)
		Me.pnlDriver.Controls.Add(Me.grpDrvSR22)
		Me.pnlDriver.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pnlDriver.Font = New System.Drawing.Font("Arial", 9.25!)
		Me.pnlDriver.Location = New System.Drawing.Point(184, 3)
		Me.pnlDriver.Name = "pnlDriver"
		Me.pnlDriver.Size = New System.Drawing.Size(563, 362)
		Me.pnlDriver.TabIndex = 0
		Me.chkDrvSR22.AutoSize = True
		Me.chkDrvSR22.Location = New System.Drawing.Point(396, 69)
		Me.chkDrvSR22.Name = "chkDrvSR22"
		Me.chkDrvSR22.Size = New System.Drawing.Size(63, 20)
		Me.chkDrvSR22.TabIndex = 38
		Me.chkDrvSR22.Text = "SR-22"
		Me.MainToolTip.SetToolTip(Me.chkDrvSR22, "Driver has an SR-22.")
		Me.chkDrvSR22.UseVisualStyleBackColor = True
		Me.txtDrvOccIndustry.Location = New System.Drawing.Point(335, 291)
		Me.txtDrvOccIndustry.Name = "txtDrvOccIndustry"
		Me.txtDrvOccIndustry.Size = New System.Drawing.Size(159, 22)
		Me.txtDrvOccIndustry.TabIndex = 37
		Me.Label52.AutoSize = True
		Me.Label52.Location = New System.Drawing.Point(337, 272)
		Me.Label52.Name = "Label52"
		Me.Label52.Size = New System.Drawing.Size(54, 16)
		Me.Label52.TabIndex = 36
		Me.Label52.Text = "Industry"
		Me.txtDrvOccup.Location = New System.Drawing.Point(196, 291)
		Me.txtDrvOccup.Name = "txtDrvOccup"
		Me.txtDrvOccup.Size = New System.Drawing.Size(129, 22)
		Me.txtDrvOccup.TabIndex = 35
		Me.Label51.AutoSize = True
		Me.Label51.Location = New System.Drawing.Point(201, 272)
		Me.Label51.Name = "Label51"
		Me.Label51.Size = New System.Drawing.Size(74, 16)
		Me.Label51.TabIndex = 34
		Me.Label51.Text = "Occupation"
		Me.cboDrvEdLevel.FormattingEnabled = True
		Me.cboDrvEdLevel.Location = New System.Drawing.Point(14, 290)
		Me.cboDrvEdLevel.Name = "cboDrvEdLevel"
		Me.cboDrvEdLevel.Size = New System.Drawing.Size(173, 23)
		Me.cboDrvEdLevel.TabIndex = 33
		Me.Label50.AutoSize = True
		Me.Label50.Location = New System.Drawing.Point(18, 272)
		Me.Label50.Name = "Label50"
		Me.Label50.Size = New System.Drawing.Size(99, 16)
		Me.Label50.TabIndex = 32
		Me.Label50.Text = "Education Level"
		Me.txtDrvCellPhone.HidePromptOnLeave = True
		Me.txtDrvCellPhone.Location = New System.Drawing.Point(15, 245)
		Me.txtDrvCellPhone.Mask = "(999)000-0000"
		Me.txtDrvCellPhone.Name = "txtDrvCellPhone"
		Me.txtDrvCellPhone.Size = New System.Drawing.Size(100, 22)
		Me.txtDrvCellPhone.TabIndex = 31
		Me.MainToolTip.SetToolTip(Me.txtDrvCellPhone, "Cell Phone Number")
		Me.Label46.AutoSize = True
		Me.Label46.Location = New System.Drawing.Point(13, 226)
		Me.Label46.Name = "Label46"
		Me.Label46.Size = New System.Drawing.Size(71, 16)
		Me.Label46.TabIndex = 30
		Me.Label46.Text = "Cell Phone"
		Me.btnDrLicense.Location = New System.Drawing.Point(158, 200)
		Me.btnDrLicense.Name = "btnDrLicense"
		Me.btnDrLicense.Size = New System.Drawing.Size(56, 23)
		Me.btnDrLicense.TabIndex = 29
		Me.btnDrLicense.Text = "Show"
		Me.btnDrLicense.UseVisualStyleBackColor = True
		Me.btnDriverSSN.Location = New System.Drawing.Point(284, 106)
		Me.btnDriverSSN.Name = "btnDriverSSN"
		Me.btnDriverSSN.Size = New System.Drawing.Size(56, 23)
		Me.btnDriverSSN.TabIndex = 28
		Me.btnDriverSSN.Text = "Show"
		Me.btnDriverSSN.UseVisualStyleBackColor = True
		Me.pnlViolations.BackColor = System.Drawing.Color.WhiteSmoke
		Me.pnlViolations.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.pnlViolations.Controls.Add(Me.rgvViolations)
		Me.pnlViolations.Controls.Add(Me.lnkExpandViolations)
		Me.pnlViolations.Controls.Add(Me.lblViolations)
		Me.pnlViolations.Controls.Add(Me.btnDrvAddViolation)
		Me.pnlViolations.Controls.Add(Me.btnDrvRemoveViolation)
		Me.pnlViolations.Controls.Add(Me.cboDrvViolation)
		Me.pnlViolations.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.pnlViolations.Location = New System.Drawing.Point(0, 337)
		Me.pnlViolations.Name = "pnlViolations"
		Me.pnlViolations.Size = New System.Drawing.Size(563, 25)
		Me.pnlViolations.TabIndex = 27
		Me.rgvViolations.BackColor = System.Drawing.Color.WhiteSmoke
		Me.rgvViolations.Cursor = System.Windows.Forms.Cursors.Default
		Me.rgvViolations.Font = New System.Drawing.Font("Arial", 9.25!)
		Me.rgvViolations.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rgvViolations.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.rgvViolations.Location = New System.Drawing.Point(1, 23)
		Me.rgvViolations.MasterGridViewTemplate.AddNewRowPosition = Telerik.WinControls.UI.PinnedRowPosition.Bottom
		Me.rgvViolations.MasterGridViewTemplate.AllowAddNewRow = False
		Me.rgvViolations.MasterGridViewTemplate.AllowCellContextMenu = False
		Me.rgvViolations.MasterGridViewTemplate.AllowColumnChooser = False
		Me.rgvViolations.MasterGridViewTemplate.AllowColumnHeaderContextMenu = False
		Me.rgvViolations.MasterGridViewTemplate.AllowColumnReorder = False
		Me.rgvViolations.MasterGridViewTemplate.AllowDeleteRow = False
		Me.rgvViolations.MasterGridViewTemplate.AllowDragToGroup = False
		GridViewDateTimeColumn1.AllowGroup = False
		GridViewDateTimeColumn1.DataType = GetType(Date)
		GridViewDateTimeColumn1.FieldAlias = "ViolationDate"
		GridViewDateTimeColumn1.FieldName = "ViolationDate"
		GridViewDateTimeColumn1.FormatString = "{0:d}"
		GridViewDateTimeColumn1.HeaderText = "Date"
		GridViewDateTimeColumn1.UniqueName = "ViolationDate"
		GridViewDateTimeColumn1.VisibleInColumnChooser = False
		GridViewDateTimeColumn1.Width = 85
		GridViewComboBoxColumn2.AllowGroup = False
		GridViewComboBoxColumn2.DisplayMember = Nothing
		GridViewComboBoxColumn2.FieldAlias = "Name"
		GridViewComboBoxColumn2.FieldName = "Name"
		GridViewComboBoxColumn2.HeaderText = "Violation"
		GridViewComboBoxColumn2.UniqueName = "Violation"
		GridViewComboBoxColumn2.ValueMember = Nothing
		GridViewComboBoxColumn2.VisibleInColumnChooser = False
		GridViewComboBoxColumn2.Width = 150
		GridViewTextBoxColumn1.AllowGroup = False
		GridViewTextBoxColumn1.FieldAlias = "Attribute1"
		GridViewTextBoxColumn1.FieldName = "Attribute1"
		GridViewTextBoxColumn1.HeaderText = "Attr 1"
		GridViewTextBoxColumn1.UniqueName = "Attr1"
		GridViewTextBoxColumn1.VisibleInColumnChooser = False
		GridViewTextBoxColumn2.AllowGroup = False
		GridViewTextBoxColumn2.FieldAlias = "Attribute2"
		GridViewTextBoxColumn2.FieldName = "Attribute2"
		GridViewTextBoxColumn2.HeaderText = "Attr 2"
		GridViewTextBoxColumn2.UniqueName = "Attr2"
		GridViewTextBoxColumn2.VisibleInColumnChooser = False
		GridViewTextBoxColumn3.AllowGroup = False
		GridViewTextBoxColumn3.FieldAlias = "Notes"
		GridViewTextBoxColumn3.FieldName = "Notes"
		GridViewTextBoxColumn3.HeaderText = "Notes"
		GridViewTextBoxColumn3.UniqueName = "Notes"
		GridViewTextBoxColumn3.VisibleInColumnChooser = False
		GridViewTextBoxColumn3.Width = 205
		GridViewCheckBoxColumn2.AllowGroup = False
		GridViewCheckBoxColumn2.DataType = GetType(Boolean)
		GridViewCheckBoxColumn2.FieldAlias = "Deleted"
		GridViewCheckBoxColumn2.FieldName = "Deleted"
		GridViewCheckBoxColumn2.HeaderText = "IsDeleted"
		GridViewCheckBoxColumn2.IsVisible = False
		GridViewCheckBoxColumn2.UniqueName = "IsDeleted"
		GridViewCheckBoxColumn2.VisibleInColumnChooser = False
		Me.rgvViolations.MasterGridViewTemplate.Columns.Add(GridViewDateTimeColumn1)
		Me.rgvViolations.MasterGridViewTemplate.Columns.Add(GridViewComboBoxColumn2)
		Me.rgvViolations.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn1)
		Me.rgvViolations.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn2)
		Me.rgvViolations.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn3)
		Me.rgvViolations.MasterGridViewTemplate.Columns.Add(GridViewCheckBoxColumn2)
		Me.rgvViolations.MasterGridViewTemplate.EnableGrouping = False
		Me.rgvViolations.MasterGridViewTemplate.ShowRowHeaderColumn = False
		GridSortField1.FieldAlias = "Violation"
		GridSortField1.FieldName = "Violation"
		Me.rgvViolations.MasterGridViewTemplate.SortExpressions.Add(GridSortField1)
		Me.rgvViolations.Name = "rgvViolations"
		Me.rgvViolations.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
		Me.rgvViolations.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.rgvViolations.RootElement.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
		Me.rgvViolations.ShowGroupPanel = False
		Me.rgvViolations.Size = New System.Drawing.Size(559, 238)
		Me.rgvViolations.TabIndex = 7
		Me.rgvViolations.Text = "radGridViewPreview"
		Me.lnkExpandViolations.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lnkExpandViolations.AutoSize = True
		Me.lnkExpandViolations.BackColor = System.Drawing.Color.WhiteSmoke
		Me.lnkExpandViolations.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.lnkExpandViolations.LinkColor = System.Drawing.Color.CornflowerBlue
		Me.lnkExpandViolations.Location = New System.Drawing.Point(515, 2)
		Me.lnkExpandViolations.Name = "lnkExpandViolations"
		Me.lnkExpandViolations.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lnkExpandViolations.Size = New System.Drawing.Size(40, 16)
		Me.lnkExpandViolations.TabIndex = 3
		Me.lnkExpandViolations.TabStop = True
		Me.lnkExpandViolations.Text = "Show"
		Me.lnkExpandViolations.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.MainToolTip.SetToolTip(Me.lnkExpandViolations, "Click here to Expand/Collapse the Driver Violations section.")
		Me.lblViolations.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblViolations.BackColor = System.Drawing.Color.WhiteSmoke
		Me.lblViolations.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblViolations.Cursor = System.Windows.Forms.Cursors.Hand
		Me.lblViolations.Location = New System.Drawing.Point(1, 1)
		Me.lblViolations.Name = "lblViolations"
		Me.lblViolations.Size = New System.Drawing.Size(559, 18)
		Me.lblViolations.TabIndex = 1
		Me.lblViolations.Text = "Driver Violations"
		Me.MainToolTip.SetToolTip(Me.lblViolations, "Click here to Expand/Collapse the Driver Violations section.")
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
		Me.chkDrvExcluded.AutoSize = True
		Me.chkDrvExcluded.Location = New System.Drawing.Point(16, 313)
		Me.chkDrvExcluded.Name = "chkDrvExcluded"
		Me.chkDrvExcluded.Size = New System.Drawing.Size(81, 20)
		Me.chkDrvExcluded.TabIndex = 24
		Me.chkDrvExcluded.Text = "Excluded"
		Me.MainToolTip.SetToolTip(Me.chkDrvExcluded, "Check here to Exclude this driver.")
		Me.chkDrvExcluded.UseVisualStyleBackColor = True
		Me.lblDrvInstructions.AutoSize = True
		Me.lblDrvInstructions.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
		Me.lblDrvInstructions.Location = New System.Drawing.Point(12, 15)
		Me.lblDrvInstructions.Name = "lblDrvInstructions"
		Me.lblDrvInstructions.Size = New System.Drawing.Size(324, 16)
		Me.lblDrvInstructions.TabIndex = 1
		Me.lblDrvInstructions.Text = "Select a Driver from the list to Edit its information."
		Me.txtDrvSSN.HidePromptOnLeave = True
		Me.txtDrvSSN.Location = New System.Drawing.Point(191, 106)
		Me.txtDrvSSN.Mask = "000-00-0000"
		Me.txtDrvSSN.Name = "txtDrvSSN"
		Me.txtDrvSSN.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
		Me.txtDrvSSN.Size = New System.Drawing.Size(91, 22)
		Me.txtDrvSSN.TabIndex = 11
		Me.MainToolTip.SetToolTip(Me.txtDrvSSN, "Social Security Number")
		Me.cboDrvYearsLicensed.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboDrvYearsLicensed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboDrvYearsLicensed.FormattingEnabled = True
		Me.cboDrvYearsLicensed.Items.AddRange(New Object() {"New Lic", "< 1 Year", "1-2 Years", "2-3 Years", "> 3 Years", "Not Lic"})
		Me.cboDrvYearsLicensed.Location = New System.Drawing.Point(312, 202)
		Me.cboDrvYearsLicensed.Name = "cboDrvYearsLicensed"
		Me.cboDrvYearsLicensed.Size = New System.Drawing.Size(64, 22)
		Me.cboDrvYearsLicensed.TabIndex = 23
		Me.lblDrvYearsLicensed.AutoSize = True
		Me.lblDrvYearsLicensed.Location = New System.Drawing.Point(295, 183)
		Me.lblDrvYearsLicensed.Name = "lblDrvYearsLicensed"
		Me.lblDrvYearsLicensed.Size = New System.Drawing.Size(97, 16)
		Me.lblDrvYearsLicensed.TabIndex = 22
		Me.lblDrvYearsLicensed.Text = "Years Licensed"
		Me.lblDrvStateLicensed.AutoSize = True
		Me.lblDrvStateLicensed.Location = New System.Drawing.Point(207, 183)
		Me.lblDrvStateLicensed.Name = "lblDrvStateLicensed"
		Me.lblDrvStateLicensed.Size = New System.Drawing.Size(88, 16)
		Me.lblDrvStateLicensed.TabIndex = 20
		Me.lblDrvStateLicensed.Text = "License State"
		Me.cboDrvStateLicensed.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboDrvStateLicensed.DropDownWidth = 50
		Me.cboDrvStateLicensed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboDrvStateLicensed.IntegralHeight = False
		Me.cboDrvStateLicensed.Location = New System.Drawing.Point(222, 202)
		Me.cboDrvStateLicensed.Margin = New System.Windows.Forms.Padding(0)
		Me.cboDrvStateLicensed.MaximumSize = New System.Drawing.Size(583, 0)
		Me.cboDrvStateLicensed.MinimumSize = New System.Drawing.Size(58, 0)
		Me.cboDrvStateLicensed.Name = "cboDrvStateLicensed"
		Me.cboDrvStateLicensed.Size = New System.Drawing.Size(58, 22)
		Me.cboDrvStateLicensed.TabIndex = 21
		Me.txtDrvDriverLicense.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.txtDrvDriverLicense.Location = New System.Drawing.Point(16, 202)
		Me.txtDrvDriverLicense.MaxLength = 256
		Me.txtDrvDriverLicense.Name = "txtDrvDriverLicense"
		Me.txtDrvDriverLicense.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
		Me.txtDrvDriverLicense.Size = New System.Drawing.Size(141, 22)
		Me.txtDrvDriverLicense.TabIndex = 19
		Me.MainToolTip.SetToolTip(Me.txtDrvDriverLicense, "Driver License Number")
		Me.lblDrvDriverLicense.AutoSize = True
		Me.lblDrvDriverLicense.Location = New System.Drawing.Point(12, 183)
		Me.lblDrvDriverLicense.Name = "lblDrvDriverLicense"
		Me.lblDrvDriverLicense.Size = New System.Drawing.Size(89, 16)
		Me.lblDrvDriverLicense.TabIndex = 18
		Me.lblDrvDriverLicense.Text = "Driver License"
		Me.lblDrvSSN.AutoSize = True
		Me.lblDrvSSN.Location = New System.Drawing.Point(187, 87)
		Me.lblDrvSSN.Name = "lblDrvSSN"
		Me.lblDrvSSN.Size = New System.Drawing.Size(35, 16)
		Me.lblDrvSSN.TabIndex = 10
		Me.lblDrvSSN.Text = "SSN"
		Me.txtDrvAge.BackColor = System.Drawing.Color.WhiteSmoke
		Me.txtDrvAge.Location = New System.Drawing.Point(132, 106)
		Me.txtDrvAge.Name = "txtDrvAge"
		Me.txtDrvAge.ReadOnly = True
		Me.txtDrvAge.Size = New System.Drawing.Size(45, 22)
		Me.txtDrvAge.TabIndex = 9
		Me.txtDrvAge.TabStop = False
		Me.lblDrvAge.AutoSize = True
		Me.lblDrvAge.Location = New System.Drawing.Point(128, 87)
		Me.lblDrvAge.Name = "lblDrvAge"
		Me.lblDrvAge.Size = New System.Drawing.Size(31, 16)
		Me.lblDrvAge.TabIndex = 8
		Me.lblDrvAge.Text = "Age"
		Me.cboDrvRelation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboDrvRelation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboDrvRelation.FormattingEnabled = True
		Me.cboDrvRelation.Items.AddRange(New Object() {"Insured", "Spouse", "Child", "Parent", "Related", "Non-Rel", "Other"})
		Me.cboDrvRelation.Location = New System.Drawing.Point(263, 154)
		Me.cboDrvRelation.Name = "cboDrvRelation"
		Me.cboDrvRelation.Size = New System.Drawing.Size(120, 22)
		Me.cboDrvRelation.TabIndex = 17
		Me.lblDrvRelation.AutoSize = True
		Me.lblDrvRelation.Location = New System.Drawing.Point(259, 135)
		Me.lblDrvRelation.Name = "lblDrvRelation"
		Me.lblDrvRelation.Size = New System.Drawing.Size(116, 16)
		Me.lblDrvRelation.TabIndex = 16
		Me.lblDrvRelation.Text = "Relation to Insured"
		Me.cboDrvMarital.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboDrvMarital.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboDrvMarital.FormattingEnabled = True
		Me.cboDrvMarital.Items.AddRange(New Object() {"Married", "Single", "Divorced"})
		Me.cboDrvMarital.Location = New System.Drawing.Point(132, 154)
		Me.cboDrvMarital.Name = "cboDrvMarital"
		Me.cboDrvMarital.Size = New System.Drawing.Size(118, 22)
		Me.cboDrvMarital.TabIndex = 15
		Me.lblDrvMarital.AutoSize = True
		Me.lblDrvMarital.Location = New System.Drawing.Point(128, 135)
		Me.lblDrvMarital.Name = "lblDrvMarital"
		Me.lblDrvMarital.Size = New System.Drawing.Size(89, 16)
		Me.lblDrvMarital.TabIndex = 14
		Me.lblDrvMarital.Text = "Marital Status"
		Me.cboDrvGender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboDrvGender.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboDrvGender.FormattingEnabled = True
		Me.cboDrvGender.Items.AddRange(New Object() {"Male", "Female"})
		Me.cboDrvGender.Location = New System.Drawing.Point(16, 154)
		Me.cboDrvGender.Name = "cboDrvGender"
		Me.cboDrvGender.Size = New System.Drawing.Size(105, 22)
		Me.cboDrvGender.TabIndex = 13
		Me.lblDrvGender.AutoSize = True
		Me.lblDrvGender.Location = New System.Drawing.Point(12, 135)
		Me.lblDrvGender.Name = "lblDrvGender"
		Me.lblDrvGender.Size = New System.Drawing.Size(50, 16)
		Me.lblDrvGender.TabIndex = 12
		Me.lblDrvGender.Text = "Gender"
		Me.dtpDrvDateOfBirth.CustomFormat = "MM/dd/yyyy"
		Me.dtpDrvDateOfBirth.Format = System.Windows.Forms.DateTimePickerFormat.Custom
		Me.dtpDrvDateOfBirth.Location = New System.Drawing.Point(16, 106)
		Me.dtpDrvDateOfBirth.MaxDate = New Date(2079, 6, 6, 0, 0, 0, 0)
		Me.dtpDrvDateOfBirth.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
		Me.dtpDrvDateOfBirth.Name = "dtpDrvDateOfBirth"
		Me.dtpDrvDateOfBirth.Size = New System.Drawing.Size(104, 22)
		Me.dtpDrvDateOfBirth.TabIndex = 7
		Me.lblDrvDateOfBirth.AutoSize = True
		Me.lblDrvDateOfBirth.Location = New System.Drawing.Point(12, 87)
		Me.lblDrvDateOfBirth.Name = "lblDrvDateOfBirth"
		Me.lblDrvDateOfBirth.Size = New System.Drawing.Size(80, 16)
		Me.lblDrvDateOfBirth.TabIndex = 6
		Me.lblDrvDateOfBirth.Text = "Date of Birth"
		Me.txtDrvLastName.Location = New System.Drawing.Point(190, 58)
		Me.txtDrvLastName.MaxLength = 50
		Me.txtDrvLastName.Name = "txtDrvLastName"
		Me.txtDrvLastName.Size = New System.Drawing.Size(160, 22)
		Me.txtDrvLastName.TabIndex = 5
		Me.lblDrvLastName.AutoSize = True
		Me.lblDrvLastName.Location = New System.Drawing.Point(186, 39)
		Me.lblDrvLastName.Name = "lblDrvLastName"
		Me.lblDrvLastName.Size = New System.Drawing.Size(71, 16)
		Me.lblDrvLastName.TabIndex = 4
		Me.lblDrvLastName.Text = "Last Name"
		Me.txtDrvFirstName.Location = New System.Drawing.Point(16, 58)
		Me.txtDrvFirstName.MaxLength = 50
		Me.txtDrvFirstName.Name = "txtDrvFirstName"
		Me.txtDrvFirstName.Size = New System.Drawing.Size(161, 22)
		Me.txtDrvFirstName.TabIndex = 3
		Me.lblDrvFirstName.AutoSize = True
		Me.lblDrvFirstName.Location = New System.Drawing.Point(12, 39)
		Me.lblDrvFirstName.Name = "lblDrvFirstName"
		Me.lblDrvFirstName.Size = New System.Drawing.Size(72, 16)
		Me.lblDrvFirstName.TabIndex = 2
		Me.lblDrvFirstName.Text = "First Name"
		Me.grpDrvSR22.Controls.Add(Me.lblDrvSR22Reason)
		Me.grpDrvSR22.Controls.Add(Me.lblDrvSR22CaseNumber)
		Me.grpDrvSR22.Controls.Add(Me.lblDrvSR22State)
		Me.grpDrvSR22.Controls.Add(Me.lblDrvSR22Date)
		Me.grpDrvSR22.Controls.Add(Me.cboDrvSR22Reason)
		Me.grpDrvSR22.Controls.Add(Me.txtDrvSR22CaseNumber)
		Me.grpDrvSR22.Controls.Add(Me.cboDrvSR22State)
		Me.grpDrvSR22.Controls.Add(Me.dtpDrvSR22Date)
		Me.grpDrvSR22.Enabled = False
		Me.grpDrvSR22.Location = New System.Drawing.Point(385, 61)
		Me.grpDrvSR22.Name = "grpDrvSR22"
		Me.grpDrvSR22.Size = New System.Drawing.Size(162, 214)
		Me.grpDrvSR22.TabIndex = 26
		Me.grpDrvSR22.TabStop = False
		Me.lblDrvSR22Reason.AutoSize = True
		Me.lblDrvSR22Reason.Location = New System.Drawing.Point(6, 161)
		Me.lblDrvSR22Reason.Name = "lblDrvSR22Reason"
		Me.lblDrvSR22Reason.Size = New System.Drawing.Size(52, 16)
		Me.lblDrvSR22Reason.TabIndex = 6
		Me.lblDrvSR22Reason.Text = "Reason"
		Me.lblDrvSR22CaseNumber.AutoSize = True
		Me.lblDrvSR22CaseNumber.Location = New System.Drawing.Point(6, 118)
		Me.lblDrvSR22CaseNumber.Name = "lblDrvSR22CaseNumber"
		Me.lblDrvSR22CaseNumber.Size = New System.Drawing.Size(87, 16)
		Me.lblDrvSR22CaseNumber.TabIndex = 4
		Me.lblDrvSR22CaseNumber.Text = "Case Number"
		Me.lblDrvSR22State.AutoSize = True
		Me.lblDrvSR22State.Location = New System.Drawing.Point(6, 75)
		Me.lblDrvSR22State.Name = "lblDrvSR22State"
		Me.lblDrvSR22State.Size = New System.Drawing.Size(39, 16)
		Me.lblDrvSR22State.TabIndex = 2
		Me.lblDrvSR22State.Text = "State"
		Me.lblDrvSR22Date.AutoSize = True
		Me.lblDrvSR22Date.Location = New System.Drawing.Point(6, 32)
		Me.lblDrvSR22Date.Name = "lblDrvSR22Date"
		Me.lblDrvSR22Date.Size = New System.Drawing.Size(35, 16)
		Me.lblDrvSR22Date.TabIndex = 0
		Me.lblDrvSR22Date.Text = "Date"
		Me.cboDrvSR22Reason.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboDrvSR22Reason.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboDrvSR22Reason.FormattingEnabled = True
		Me.cboDrvSR22Reason.Items.AddRange(New Object() {"No Insurance", "Accident with Death", "Accident with No Insurance", "Multiple Reckless/Majors", "Drug/Alcohol Related", "Mandatory Insurance Supervision", "Other"})
		Me.cboDrvSR22Reason.Location = New System.Drawing.Point(9, 178)
		Me.cboDrvSR22Reason.Name = "cboDrvSR22Reason"
	End Sub

End Class
