<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCoverageEndorsement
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
        Me.cboCovUIMPD = New System.Windows.Forms.ComboBox()
        Me.cboCovUIMBI = New System.Windows.Forms.ComboBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.lblUIMBI = New System.Windows.Forms.Label()
        Me.lblCovInstructions = New System.Windows.Forms.Label()
        Me.chkNonOwnerPolicy = New System.Windows.Forms.CheckBox()
        Me.lblCovUninsuredPD = New System.Windows.Forms.Label()
        Me.cboCovBodilyInjury = New System.Windows.Forms.ComboBox()
        Me.cboCovUninsuredPD = New System.Windows.Forms.ComboBox()
        Me.lblCovBodilyInjury = New System.Windows.Forms.Label()
        Me.lblCovPIP = New System.Windows.Forms.Label()
        Me.cboCovMedical = New System.Windows.Forms.ComboBox()
        Me.cboCovPIP = New System.Windows.Forms.ComboBox()
        Me.lblCovMedical = New System.Windows.Forms.Label()
        Me.lblCovPropertyDamage = New System.Windows.Forms.Label()
        Me.cboCovUninsuredBI = New System.Windows.Forms.ComboBox()
        Me.cboCovPropertyDamage = New System.Windows.Forms.ComboBox()
        Me.lblCovUninsuredBI = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'cboCovUIMPD
        '
        Me.cboCovUIMPD.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboCovUIMPD.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboCovUIMPD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCovUIMPD.FormattingEnabled = True
        Me.cboCovUIMPD.Items.AddRange(New Object() {"5", "10", "15", "25", "50", "100", "250"})
        Me.cboCovUIMPD.Location = New System.Drawing.Point(363, 292)
        Me.cboCovUIMPD.MaxLength = 10
        Me.cboCovUIMPD.Name = "cboCovUIMPD"
        Me.cboCovUIMPD.Size = New System.Drawing.Size(149, 22)
        Me.cboCovUIMPD.TabIndex = 35
        '
        'cboCovUIMBI
        '
        Me.cboCovUIMBI.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboCovUIMBI.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboCovUIMBI.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCovUIMBI.FormattingEnabled = True
        Me.cboCovUIMBI.Items.AddRange(New Object() {"15/30", "20/40", "25/50", "30/60", "50/100", "100/300", "250/500", "300 CSL", "500 CSL"})
        Me.cboCovUIMBI.Location = New System.Drawing.Point(143, 287)
        Me.cboCovUIMBI.MaxLength = 10
        Me.cboCovUIMBI.Name = "cboCovUIMBI"
        Me.cboCovUIMBI.Size = New System.Drawing.Size(149, 22)
        Me.cboCovUIMBI.TabIndex = 34
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(360, 268)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(88, 13)
        Me.Label44.TabIndex = 33
        Me.Label44.Text = "Underinsured PD"
        '
        'lblUIMBI
        '
        Me.lblUIMBI.AutoSize = True
        Me.lblUIMBI.Location = New System.Drawing.Point(139, 268)
        Me.lblUIMBI.Name = "lblUIMBI"
        Me.lblUIMBI.Size = New System.Drawing.Size(83, 13)
        Me.lblUIMBI.TabIndex = 32
        Me.lblUIMBI.Text = "Underinsured BI"
        '
        'lblCovInstructions
        '
        Me.lblCovInstructions.AutoSize = True
        Me.lblCovInstructions.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.lblCovInstructions.Location = New System.Drawing.Point(140, 51)
        Me.lblCovInstructions.Name = "lblCovInstructions"
        Me.lblCovInstructions.Size = New System.Drawing.Size(324, 16)
        Me.lblCovInstructions.TabIndex = 18
        Me.lblCovInstructions.Text = "Choose the coverage options for this policy below"
        '
        'chkNonOwnerPolicy
        '
        Me.chkNonOwnerPolicy.AutoSize = True
        Me.chkNonOwnerPolicy.Location = New System.Drawing.Point(143, 80)
        Me.chkNonOwnerPolicy.Name = "chkNonOwnerPolicy"
        Me.chkNonOwnerPolicy.Size = New System.Drawing.Size(215, 17)
        Me.chkNonOwnerPolicy.TabIndex = 19
        Me.chkNonOwnerPolicy.Text = "Check here if this is a Non-Owner Policy"
        Me.chkNonOwnerPolicy.UseVisualStyleBackColor = True
        '
        'lblCovUninsuredPD
        '
        Me.lblCovUninsuredPD.AutoSize = True
        Me.lblCovUninsuredPD.Location = New System.Drawing.Point(360, 216)
        Me.lblCovUninsuredPD.Name = "lblCovUninsuredPD"
        Me.lblCovUninsuredPD.Size = New System.Drawing.Size(73, 13)
        Me.lblCovUninsuredPD.TabIndex = 30
        Me.lblCovUninsuredPD.Text = "Uninsured PD"
        '
        'cboCovBodilyInjury
        '
        Me.cboCovBodilyInjury.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboCovBodilyInjury.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboCovBodilyInjury.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCovBodilyInjury.FormattingEnabled = True
        Me.cboCovBodilyInjury.Items.AddRange(New Object() {"10/10", "10/20", "15/30", "20/40", "25/50", "25/65", "30/60", "50/100", "100/300", "250/500", "50 CSL", "100 CSL", "300 CSL", "500 CSL"})
        Me.cboCovBodilyInjury.Location = New System.Drawing.Point(143, 127)
        Me.cboCovBodilyInjury.MaxLength = 10
        Me.cboCovBodilyInjury.Name = "cboCovBodilyInjury"
        Me.cboCovBodilyInjury.Size = New System.Drawing.Size(149, 22)
        Me.cboCovBodilyInjury.TabIndex = 21
        '
        'cboCovUninsuredPD
        '
        Me.cboCovUninsuredPD.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboCovUninsuredPD.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboCovUninsuredPD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCovUninsuredPD.FormattingEnabled = True
        Me.cboCovUninsuredPD.Items.AddRange(New Object() {"5", "10", "15", "25", "50", "100", "250"})
        Me.cboCovUninsuredPD.Location = New System.Drawing.Point(363, 234)
        Me.cboCovUninsuredPD.MaxLength = 10
        Me.cboCovUninsuredPD.Name = "cboCovUninsuredPD"
        Me.cboCovUninsuredPD.Size = New System.Drawing.Size(149, 22)
        Me.cboCovUninsuredPD.TabIndex = 31
        '
        'lblCovBodilyInjury
        '
        Me.lblCovBodilyInjury.AutoSize = True
        Me.lblCovBodilyInjury.Location = New System.Drawing.Point(139, 109)
        Me.lblCovBodilyInjury.Name = "lblCovBodilyInjury"
        Me.lblCovBodilyInjury.Size = New System.Drawing.Size(63, 13)
        Me.lblCovBodilyInjury.TabIndex = 20
        Me.lblCovBodilyInjury.Text = "Bodily Injury"
        '
        'lblCovPIP
        '
        Me.lblCovPIP.AutoSize = True
        Me.lblCovPIP.Location = New System.Drawing.Point(360, 157)
        Me.lblCovPIP.Name = "lblCovPIP"
        Me.lblCovPIP.Size = New System.Drawing.Size(24, 13)
        Me.lblCovPIP.TabIndex = 26
        Me.lblCovPIP.Text = "PIP"
        '
        'cboCovMedical
        '
        Me.cboCovMedical.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboCovMedical.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboCovMedical.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCovMedical.FormattingEnabled = True
        Me.cboCovMedical.Items.AddRange(New Object() {"None", "500", "1000", "2000", "5000"})
        Me.cboCovMedical.Location = New System.Drawing.Point(143, 175)
        Me.cboCovMedical.MaxLength = 10
        Me.cboCovMedical.Name = "cboCovMedical"
        Me.cboCovMedical.Size = New System.Drawing.Size(149, 22)
        Me.cboCovMedical.TabIndex = 25
        '
        'cboCovPIP
        '
        Me.cboCovPIP.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboCovPIP.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboCovPIP.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCovPIP.FormattingEnabled = True
        Me.cboCovPIP.Items.AddRange(New Object() {"None", "1500", "2500", "5000", "10000"})
        Me.cboCovPIP.Location = New System.Drawing.Point(363, 175)
        Me.cboCovPIP.MaxLength = 10
        Me.cboCovPIP.Name = "cboCovPIP"
        Me.cboCovPIP.Size = New System.Drawing.Size(149, 22)
        Me.cboCovPIP.TabIndex = 27
        '
        'lblCovMedical
        '
        Me.lblCovMedical.AutoSize = True
        Me.lblCovMedical.Location = New System.Drawing.Point(139, 159)
        Me.lblCovMedical.Name = "lblCovMedical"
        Me.lblCovMedical.Size = New System.Drawing.Size(93, 13)
        Me.lblCovMedical.TabIndex = 24
        Me.lblCovMedical.Text = "Medical Payments"
        '
        'lblCovPropertyDamage
        '
        Me.lblCovPropertyDamage.AutoSize = True
        Me.lblCovPropertyDamage.Location = New System.Drawing.Point(360, 109)
        Me.lblCovPropertyDamage.Name = "lblCovPropertyDamage"
        Me.lblCovPropertyDamage.Size = New System.Drawing.Size(89, 13)
        Me.lblCovPropertyDamage.TabIndex = 22
        Me.lblCovPropertyDamage.Text = "Property Damage"
        '
        'cboCovUninsuredBI
        '
        Me.cboCovUninsuredBI.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboCovUninsuredBI.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboCovUninsuredBI.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCovUninsuredBI.FormattingEnabled = True
        Me.cboCovUninsuredBI.Items.AddRange(New Object() {"15/30", "20/40", "25/50", "30/60", "50/100", "100/300", "250/500", "300 CSL", "500 CSL"})
        Me.cboCovUninsuredBI.Location = New System.Drawing.Point(143, 234)
        Me.cboCovUninsuredBI.MaxLength = 10
        Me.cboCovUninsuredBI.Name = "cboCovUninsuredBI"
        Me.cboCovUninsuredBI.Size = New System.Drawing.Size(149, 22)
        Me.cboCovUninsuredBI.TabIndex = 29
        '
        'cboCovPropertyDamage
        '
        Me.cboCovPropertyDamage.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboCovPropertyDamage.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboCovPropertyDamage.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCovPropertyDamage.FormattingEnabled = True
        Me.cboCovPropertyDamage.Items.AddRange(New Object() {"5", "10", "15", "25", "50", "100", "250"})
        Me.cboCovPropertyDamage.Location = New System.Drawing.Point(363, 127)
        Me.cboCovPropertyDamage.MaxLength = 10
        Me.cboCovPropertyDamage.Name = "cboCovPropertyDamage"
        Me.cboCovPropertyDamage.Size = New System.Drawing.Size(149, 22)
        Me.cboCovPropertyDamage.TabIndex = 23
        '
        'lblCovUninsuredBI
        '
        Me.lblCovUninsuredBI.AutoSize = True
        Me.lblCovUninsuredBI.Location = New System.Drawing.Point(139, 216)
        Me.lblCovUninsuredBI.Name = "lblCovUninsuredBI"
        Me.lblCovUninsuredBI.Size = New System.Drawing.Size(68, 13)
        Me.lblCovUninsuredBI.TabIndex = 28
        Me.lblCovUninsuredBI.Text = "Uninsured BI"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(292, 324)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 28)
        Me.btnOK.TabIndex = 36
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'frmCoverageEndorsement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(650, 364)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.cboCovUIMPD)
        Me.Controls.Add(Me.cboCovUIMBI)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.lblUIMBI)
        Me.Controls.Add(Me.lblCovInstructions)
        Me.Controls.Add(Me.chkNonOwnerPolicy)
        Me.Controls.Add(Me.lblCovUninsuredPD)
        Me.Controls.Add(Me.cboCovBodilyInjury)
        Me.Controls.Add(Me.cboCovUninsuredPD)
        Me.Controls.Add(Me.lblCovBodilyInjury)
        Me.Controls.Add(Me.lblCovPIP)
        Me.Controls.Add(Me.cboCovMedical)
        Me.Controls.Add(Me.cboCovPIP)
        Me.Controls.Add(Me.lblCovMedical)
        Me.Controls.Add(Me.lblCovPropertyDamage)
        Me.Controls.Add(Me.cboCovUninsuredBI)
        Me.Controls.Add(Me.cboCovPropertyDamage)
        Me.Controls.Add(Me.lblCovUninsuredBI)
        Me.Name = "frmCoverageEndorsement"
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Auto Coverage Endorsement"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents cboCovUIMPD As ComboBox
    Friend WithEvents cboCovUIMBI As ComboBox
    Friend WithEvents Label44 As Label
    Friend WithEvents lblUIMBI As Label
    Friend WithEvents lblCovInstructions As Label
    Friend WithEvents chkNonOwnerPolicy As CheckBox
    Friend WithEvents lblCovUninsuredPD As Label
    Friend WithEvents cboCovBodilyInjury As ComboBox
    Friend WithEvents cboCovUninsuredPD As ComboBox
    Friend WithEvents lblCovBodilyInjury As Label
    Friend WithEvents lblCovPIP As Label
    Friend WithEvents cboCovMedical As ComboBox
    Friend WithEvents cboCovPIP As ComboBox
    Friend WithEvents lblCovMedical As Label
    Friend WithEvents lblCovPropertyDamage As Label
    Friend WithEvents cboCovUninsuredBI As ComboBox
    Friend WithEvents cboCovPropertyDamage As ComboBox
    Friend WithEvents lblCovUninsuredBI As Label
    Friend WithEvents btnOK As Button
End Class
