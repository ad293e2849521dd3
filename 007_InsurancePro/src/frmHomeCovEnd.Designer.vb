<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHomeCovEnd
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
        Me.grpHORatingInformation = New System.Windows.Forms.GroupBox()
        Me.chkHOHasReplacementCost = New System.Windows.Forms.CheckBox()
        Me.txtHOAgeOfRoof = New System.Windows.Forms.TextBox()
        Me.chkHOHasFireStation = New System.Windows.Forms.CheckBox()
        Me.txtHORoomLayout = New System.Windows.Forms.TextBox()
        Me.chkHOHasSwimmingPool = New System.Windows.Forms.CheckBox()
        Me.chkHOHasAlarm = New System.Windows.Forms.CheckBox()
        Me.txtHOArea = New System.Windows.Forms.TextBox()
        Me.cboHOConstruction = New System.Windows.Forms.ComboBox()
        Me.txtHOYear = New System.Windows.Forms.TextBox()
        Me.lblHOConstruction = New System.Windows.Forms.Label()
        Me.lblHOAgeOfRoof = New System.Windows.Forms.Label()
        Me.cboHOUsage = New System.Windows.Forms.ComboBox()
        Me.lblHORoomLayout = New System.Windows.Forms.Label()
        Me.lblHOUsage = New System.Windows.Forms.Label()
        Me.lblHOArea = New System.Windows.Forms.Label()
        Me.lblHOYear = New System.Windows.Forms.Label()
        Me.grpHOCoverages = New System.Windows.Forms.GroupBox()
        Me.txtHOLossOfUse = New System.Windows.Forms.TextBox()
        Me.lblHODeductible = New System.Windows.Forms.Label()
        Me.cboHODeductible = New System.Windows.Forms.ComboBox()
        Me.lblHOLiabilityLimits = New System.Windows.Forms.Label()
        Me.cboHOLiabilityLimits = New System.Windows.Forms.ComboBox()
        Me.lblHOLossOfUse = New System.Windows.Forms.Label()
        Me.lblHOMedical = New System.Windows.Forms.Label()
        Me.lblHOPolicyType = New System.Windows.Forms.Label()
        Me.cboHOPolicyType = New System.Windows.Forms.ComboBox()
        Me.txtHOAddlStructure = New System.Windows.Forms.TextBox()
        Me.cboHOMedical = New System.Windows.Forms.ComboBox()
        Me.lblHOAddlStructure = New System.Windows.Forms.Label()
        Me.txtHOContents = New System.Windows.Forms.TextBox()
        Me.lblHOContents = New System.Windows.Forms.Label()
        Me.txtHODwelling = New System.Windows.Forms.TextBox()
        Me.lblHODwelling = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.grpHORatingInformation.SuspendLayout()
        Me.grpHOCoverages.SuspendLayout()
        Me.SuspendLayout()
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
        Me.grpHORatingInformation.Location = New System.Drawing.Point(388, 12)
        Me.grpHORatingInformation.Name = "grpHORatingInformation"
        Me.grpHORatingInformation.Size = New System.Drawing.Size(361, 294)
        Me.grpHORatingInformation.TabIndex = 3
        Me.grpHORatingInformation.TabStop = False
        Me.grpHORatingInformation.Text = "Rating Information"
        '
        'chkHOHasReplacementCost
        '
        Me.chkHOHasReplacementCost.AutoSize = True
        Me.chkHOHasReplacementCost.Location = New System.Drawing.Point(200, 230)
        Me.chkHOHasReplacementCost.Name = "chkHOHasReplacementCost"
        Me.chkHOHasReplacementCost.Size = New System.Drawing.Size(113, 17)
        Me.chkHOHasReplacementCost.TabIndex = 15
        Me.chkHOHasReplacementCost.Text = "Replacement Cost"
        Me.chkHOHasReplacementCost.UseVisualStyleBackColor = True
        '
        'txtHOAgeOfRoof
        '
        Me.txtHOAgeOfRoof.Location = New System.Drawing.Point(200, 147)
        Me.txtHOAgeOfRoof.MaxLength = 15
        Me.txtHOAgeOfRoof.Name = "txtHOAgeOfRoof"
        Me.txtHOAgeOfRoof.Size = New System.Drawing.Size(117, 20)
        Me.txtHOAgeOfRoof.TabIndex = 11
        '
        'chkHOHasFireStation
        '
        Me.chkHOHasFireStation.AutoSize = True
        Me.chkHOHasFireStation.Location = New System.Drawing.Point(200, 200)
        Me.chkHOHasFireStation.Name = "chkHOHasFireStation"
        Me.chkHOHasFireStation.Size = New System.Drawing.Size(79, 17)
        Me.chkHOHasFireStation.TabIndex = 14
        Me.chkHOHasFireStation.Text = "Fire Station"
        Me.chkHOHasFireStation.UseVisualStyleBackColor = True
        '
        'txtHORoomLayout
        '
        Me.txtHORoomLayout.Location = New System.Drawing.Point(30, 147)
        Me.txtHORoomLayout.MaxLength = 50
        Me.txtHORoomLayout.Name = "txtHORoomLayout"
        Me.txtHORoomLayout.Size = New System.Drawing.Size(117, 20)
        Me.txtHORoomLayout.TabIndex = 9
        '
        'chkHOHasSwimmingPool
        '
        Me.chkHOHasSwimmingPool.AutoSize = True
        Me.chkHOHasSwimmingPool.Location = New System.Drawing.Point(30, 230)
        Me.chkHOHasSwimmingPool.Name = "chkHOHasSwimmingPool"
        Me.chkHOHasSwimmingPool.Size = New System.Drawing.Size(97, 17)
        Me.chkHOHasSwimmingPool.TabIndex = 13
        Me.chkHOHasSwimmingPool.Text = "Swimming Pool"
        Me.chkHOHasSwimmingPool.UseVisualStyleBackColor = True
        '
        'chkHOHasAlarm
        '
        Me.chkHOHasAlarm.AutoSize = True
        Me.chkHOHasAlarm.Location = New System.Drawing.Point(30, 200)
        Me.chkHOHasAlarm.Name = "chkHOHasAlarm"
        Me.chkHOHasAlarm.Size = New System.Drawing.Size(95, 17)
        Me.chkHOHasAlarm.TabIndex = 12
        Me.chkHOHasAlarm.Text = "Intrusion Alarm"
        Me.chkHOHasAlarm.UseVisualStyleBackColor = True
        '
        'txtHOArea
        '
        Me.txtHOArea.Location = New System.Drawing.Point(200, 95)
        Me.txtHOArea.MaxLength = 10
        Me.txtHOArea.Name = "txtHOArea"
        Me.txtHOArea.Size = New System.Drawing.Size(117, 20)
        Me.txtHOArea.TabIndex = 7
        '
        'cboHOConstruction
        '
        Me.cboHOConstruction.FormattingEnabled = True
        Me.cboHOConstruction.Items.AddRange(New Object() {"Brick Veneer", "Hollow Brick", "Masonry", "Solid Brick", "Stucco", "Wood Frame", "Other"})
        Me.cboHOConstruction.Location = New System.Drawing.Point(200, 41)
        Me.cboHOConstruction.MaxLength = 50
        Me.cboHOConstruction.Name = "cboHOConstruction"
        Me.cboHOConstruction.Size = New System.Drawing.Size(117, 21)
        Me.cboHOConstruction.TabIndex = 3
        '
        'txtHOYear
        '
        Me.txtHOYear.Location = New System.Drawing.Point(30, 95)
        Me.txtHOYear.MaxLength = 4
        Me.txtHOYear.Name = "txtHOYear"
        Me.txtHOYear.Size = New System.Drawing.Size(117, 20)
        Me.txtHOYear.TabIndex = 5
        '
        'lblHOConstruction
        '
        Me.lblHOConstruction.AutoSize = True
        Me.lblHOConstruction.Location = New System.Drawing.Point(197, 22)
        Me.lblHOConstruction.Name = "lblHOConstruction"
        Me.lblHOConstruction.Size = New System.Drawing.Size(66, 13)
        Me.lblHOConstruction.TabIndex = 2
        Me.lblHOConstruction.Text = "Construction"
        '
        'lblHOAgeOfRoof
        '
        Me.lblHOAgeOfRoof.AutoSize = True
        Me.lblHOAgeOfRoof.Location = New System.Drawing.Point(197, 129)
        Me.lblHOAgeOfRoof.Name = "lblHOAgeOfRoof"
        Me.lblHOAgeOfRoof.Size = New System.Drawing.Size(64, 13)
        Me.lblHOAgeOfRoof.TabIndex = 10
        Me.lblHOAgeOfRoof.Text = "Age of Roof"
        '
        'cboHOUsage
        '
        Me.cboHOUsage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHOUsage.FormattingEnabled = True
        Me.cboHOUsage.Location = New System.Drawing.Point(30, 41)
        Me.cboHOUsage.Name = "cboHOUsage"
        Me.cboHOUsage.Size = New System.Drawing.Size(117, 21)
        Me.cboHOUsage.TabIndex = 1
        '
        'lblHORoomLayout
        '
        Me.lblHORoomLayout.AutoSize = True
        Me.lblHORoomLayout.Location = New System.Drawing.Point(27, 129)
        Me.lblHORoomLayout.Name = "lblHORoomLayout"
        Me.lblHORoomLayout.Size = New System.Drawing.Size(40, 13)
        Me.lblHORoomLayout.TabIndex = 8
        Me.lblHORoomLayout.Text = "Rooms"
        '
        'lblHOUsage
        '
        Me.lblHOUsage.AutoSize = True
        Me.lblHOUsage.Location = New System.Drawing.Point(27, 22)
        Me.lblHOUsage.Name = "lblHOUsage"
        Me.lblHOUsage.Size = New System.Drawing.Size(38, 13)
        Me.lblHOUsage.TabIndex = 0
        Me.lblHOUsage.Text = "Usage"
        '
        'lblHOArea
        '
        Me.lblHOArea.AutoSize = True
        Me.lblHOArea.Location = New System.Drawing.Point(197, 76)
        Me.lblHOArea.Name = "lblHOArea"
        Me.lblHOArea.Size = New System.Drawing.Size(83, 13)
        Me.lblHOArea.TabIndex = 6
        Me.lblHOArea.Text = "Square Footage"
        '
        'lblHOYear
        '
        Me.lblHOYear.AutoSize = True
        Me.lblHOYear.Location = New System.Drawing.Point(27, 76)
        Me.lblHOYear.Name = "lblHOYear"
        Me.lblHOYear.Size = New System.Drawing.Size(52, 13)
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
        Me.grpHOCoverages.Location = New System.Drawing.Point(5, 12)
        Me.grpHOCoverages.Name = "grpHOCoverages"
        Me.grpHOCoverages.Size = New System.Drawing.Size(378, 294)
        Me.grpHOCoverages.TabIndex = 2
        Me.grpHOCoverages.TabStop = False
        Me.grpHOCoverages.Text = "Coverages"
        '
        'txtHOLossOfUse
        '
        Me.txtHOLossOfUse.Location = New System.Drawing.Point(23, 251)
        Me.txtHOLossOfUse.MaxLength = 25
        Me.txtHOLossOfUse.Name = "txtHOLossOfUse"
        Me.txtHOLossOfUse.Size = New System.Drawing.Size(148, 20)
        Me.txtHOLossOfUse.TabIndex = 9
        Me.txtHOLossOfUse.Text = "0.00"
        Me.txtHOLossOfUse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblHODeductible
        '
        Me.lblHODeductible.AutoSize = True
        Me.lblHODeductible.Location = New System.Drawing.Point(209, 180)
        Me.lblHODeductible.Name = "lblHODeductible"
        Me.lblHODeductible.Size = New System.Drawing.Size(58, 13)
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
        Me.cboHODeductible.Size = New System.Drawing.Size(148, 21)
        Me.cboHODeductible.TabIndex = 15
        '
        'lblHOLiabilityLimits
        '
        Me.lblHOLiabilityLimits.AutoSize = True
        Me.lblHOLiabilityLimits.Location = New System.Drawing.Point(209, 76)
        Me.lblHOLiabilityLimits.Name = "lblHOLiabilityLimits"
        Me.lblHOLiabilityLimits.Size = New System.Drawing.Size(70, 13)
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
        Me.cboHOLiabilityLimits.Size = New System.Drawing.Size(148, 21)
        Me.cboHOLiabilityLimits.TabIndex = 11
        '
        'lblHOLossOfUse
        '
        Me.lblHOLossOfUse.AutoSize = True
        Me.lblHOLossOfUse.Location = New System.Drawing.Point(20, 232)
        Me.lblHOLossOfUse.Name = "lblHOLossOfUse"
        Me.lblHOLossOfUse.Size = New System.Drawing.Size(63, 13)
        Me.lblHOLossOfUse.TabIndex = 8
        Me.lblHOLossOfUse.Text = "Loss of Use"
        '
        'lblHOMedical
        '
        Me.lblHOMedical.AutoSize = True
        Me.lblHOMedical.Location = New System.Drawing.Point(209, 129)
        Me.lblHOMedical.Name = "lblHOMedical"
        Me.lblHOMedical.Size = New System.Drawing.Size(93, 13)
        Me.lblHOMedical.TabIndex = 12
        Me.lblHOMedical.Text = "Medical Payments"
        '
        'lblHOPolicyType
        '
        Me.lblHOPolicyType.AutoSize = True
        Me.lblHOPolicyType.Location = New System.Drawing.Point(20, 22)
        Me.lblHOPolicyType.Name = "lblHOPolicyType"
        Me.lblHOPolicyType.Size = New System.Drawing.Size(62, 13)
        Me.lblHOPolicyType.TabIndex = 0
        Me.lblHOPolicyType.Text = "Policy Type"
        '
        'cboHOPolicyType
        '
        Me.cboHOPolicyType.FormattingEnabled = True
        Me.cboHOPolicyType.Items.AddRange(New Object() {"HO-A or HO-1", "HO-B or HO-2", "HO-3", "HO-4", "Limited HO-8", "Dwelling Fire", "T1", "T6"})
        Me.cboHOPolicyType.Location = New System.Drawing.Point(23, 41)
        Me.cboHOPolicyType.MaxLength = 50
        Me.cboHOPolicyType.Name = "cboHOPolicyType"
        Me.cboHOPolicyType.Size = New System.Drawing.Size(148, 21)
        Me.cboHOPolicyType.TabIndex = 1
        '
        'txtHOAddlStructure
        '
        Me.txtHOAddlStructure.Location = New System.Drawing.Point(23, 199)
        Me.txtHOAddlStructure.MaxLength = 25
        Me.txtHOAddlStructure.Name = "txtHOAddlStructure"
        Me.txtHOAddlStructure.Size = New System.Drawing.Size(148, 20)
        Me.txtHOAddlStructure.TabIndex = 7
        Me.txtHOAddlStructure.Text = "0.00"
        Me.txtHOAddlStructure.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboHOMedical
        '
        Me.cboHOMedical.FormattingEnabled = True
        Me.cboHOMedical.Items.AddRange(New Object() {"$0.00", "$500.00", "$1,000.00", "$2,000.00", "$5,000.00"})
        Me.cboHOMedical.Location = New System.Drawing.Point(212, 147)
        Me.cboHOMedical.MaxLength = 25
        Me.cboHOMedical.Name = "cboHOMedical"
        Me.cboHOMedical.Size = New System.Drawing.Size(148, 21)
        Me.cboHOMedical.TabIndex = 13
        '
        'lblHOAddlStructure
        '
        Me.lblHOAddlStructure.AutoSize = True
        Me.lblHOAddlStructure.Location = New System.Drawing.Point(20, 180)
        Me.lblHOAddlStructure.Name = "lblHOAddlStructure"
        Me.lblHOAddlStructure.Size = New System.Drawing.Size(99, 13)
        Me.lblHOAddlStructure.TabIndex = 6
        Me.lblHOAddlStructure.Text = "Additional Structure"
        '
        'txtHOContents
        '
        Me.txtHOContents.Location = New System.Drawing.Point(23, 147)
        Me.txtHOContents.MaxLength = 25
        Me.txtHOContents.Name = "txtHOContents"
        Me.txtHOContents.Size = New System.Drawing.Size(148, 20)
        Me.txtHOContents.TabIndex = 5
        Me.txtHOContents.Text = "0.00"
        Me.txtHOContents.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblHOContents
        '
        Me.lblHOContents.AutoSize = True
        Me.lblHOContents.Location = New System.Drawing.Point(20, 129)
        Me.lblHOContents.Name = "lblHOContents"
        Me.lblHOContents.Size = New System.Drawing.Size(49, 13)
        Me.lblHOContents.TabIndex = 4
        Me.lblHOContents.Text = "Contents"
        '
        'txtHODwelling
        '
        Me.txtHODwelling.Location = New System.Drawing.Point(23, 95)
        Me.txtHODwelling.MaxLength = 25
        Me.txtHODwelling.Name = "txtHODwelling"
        Me.txtHODwelling.Size = New System.Drawing.Size(148, 20)
        Me.txtHODwelling.TabIndex = 3
        Me.txtHODwelling.Text = "0.00"
        Me.txtHODwelling.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblHODwelling
        '
        Me.lblHODwelling.AutoSize = True
        Me.lblHODwelling.Location = New System.Drawing.Point(20, 76)
        Me.lblHODwelling.Name = "lblHODwelling"
        Me.lblHODwelling.Size = New System.Drawing.Size(95, 13)
        Me.lblHODwelling.TabIndex = 2
        Me.lblHODwelling.Text = "Dwelling / Building"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(9, 98)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(13, 13)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "$"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(9, 254)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(13, 13)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "$"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(9, 202)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(13, 13)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "$"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(9, 150)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(13, 13)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "$"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(343, 312)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 28)
        Me.btnOK.TabIndex = 37
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'frmHomeCovEnd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(757, 344)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.grpHORatingInformation)
        Me.Controls.Add(Me.grpHOCoverages)
        Me.Name = "frmHomeCovEnd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmHomeCovEnd"
        Me.grpHORatingInformation.ResumeLayout(False)
        Me.grpHORatingInformation.PerformLayout()
        Me.grpHOCoverages.ResumeLayout(False)
        Me.grpHOCoverages.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpHORatingInformation As System.Windows.Forms.GroupBox
    Friend WithEvents chkHOHasReplacementCost As System.Windows.Forms.CheckBox
    Friend WithEvents txtHOAgeOfRoof As System.Windows.Forms.TextBox
    Friend WithEvents chkHOHasFireStation As System.Windows.Forms.CheckBox
    Friend WithEvents txtHORoomLayout As System.Windows.Forms.TextBox
    Friend WithEvents chkHOHasSwimmingPool As System.Windows.Forms.CheckBox
    Friend WithEvents chkHOHasAlarm As System.Windows.Forms.CheckBox
    Friend WithEvents txtHOArea As System.Windows.Forms.TextBox
    Friend WithEvents cboHOConstruction As System.Windows.Forms.ComboBox
    Friend WithEvents txtHOYear As System.Windows.Forms.TextBox
    Friend WithEvents lblHOConstruction As System.Windows.Forms.Label
    Friend WithEvents lblHOAgeOfRoof As System.Windows.Forms.Label
    Friend WithEvents cboHOUsage As System.Windows.Forms.ComboBox
    Friend WithEvents lblHORoomLayout As System.Windows.Forms.Label
    Friend WithEvents lblHOUsage As System.Windows.Forms.Label
    Friend WithEvents lblHOArea As System.Windows.Forms.Label
    Friend WithEvents lblHOYear As System.Windows.Forms.Label
    Friend WithEvents grpHOCoverages As System.Windows.Forms.GroupBox
    Friend WithEvents txtHOLossOfUse As System.Windows.Forms.TextBox
    Friend WithEvents lblHODeductible As System.Windows.Forms.Label
    Friend WithEvents cboHODeductible As System.Windows.Forms.ComboBox
    Friend WithEvents lblHOLiabilityLimits As System.Windows.Forms.Label
    Friend WithEvents cboHOLiabilityLimits As System.Windows.Forms.ComboBox
    Friend WithEvents lblHOLossOfUse As System.Windows.Forms.Label
    Friend WithEvents lblHOMedical As System.Windows.Forms.Label
    Friend WithEvents lblHOPolicyType As System.Windows.Forms.Label
    Friend WithEvents cboHOPolicyType As System.Windows.Forms.ComboBox
    Friend WithEvents txtHOAddlStructure As System.Windows.Forms.TextBox
    Friend WithEvents cboHOMedical As System.Windows.Forms.ComboBox
    Friend WithEvents lblHOAddlStructure As System.Windows.Forms.Label
    Friend WithEvents txtHOContents As System.Windows.Forms.TextBox
    Friend WithEvents lblHOContents As System.Windows.Forms.Label
    Friend WithEvents txtHODwelling As System.Windows.Forms.TextBox
    Friend WithEvents lblHODwelling As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
End Class
