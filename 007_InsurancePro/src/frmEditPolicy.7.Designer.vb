Partial Class frmEditPolicy
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditPolicy))
        Me.lblCCTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCCBottomBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCCBottomBox.BackColor = System.Drawing.Color.White
        Me.lblCCBottomBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCCBottomBox.Location = New System.Drawing.Point(-1, 225)
        Me.lblCCBottomBox.Name = "lblCCBottomBox"
        Me.lblCCBottomBox.Size = New System.Drawing.Size(502, 35)
        Me.lblCCBottomBox.TabIndex = 18
        '
        'pnlRecordLockWarning
        '
        Me.pnlRecordLockWarning.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlRecordLockWarning.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRecordLockWarning.Controls.Add(Me.lblRLWTimeRemaining)
        Me.pnlRecordLockWarning.Controls.Add(Me.picRLWIcon)
        Me.pnlRecordLockWarning.Controls.Add(Me.btnRLWYes)
        Me.pnlRecordLockWarning.Controls.Add(Me.btnRLWNo)
        Me.pnlRecordLockWarning.Controls.Add(Me.lblRLWX)
        Me.pnlRecordLockWarning.Controls.Add(Me.lblRLWTitle)
        Me.pnlRecordLockWarning.Controls.Add(Me.lblRLWBottomBox)
        Me.pnlRecordLockWarning.Controls.Add(Me.lblRLWInstructions)
        Me.pnlRecordLockWarning.Location = New System.Drawing.Point(0, 10000)
        Me.pnlRecordLockWarning.Name = "pnlRecordLockWarning"
        Me.pnlRecordLockWarning.Size = New System.Drawing.Size(502, 261)
        Me.pnlRecordLockWarning.TabIndex = 1
        Me.pnlRecordLockWarning.Tag = "btnRLWYes"
        Me.pnlRecordLockWarning.Visible = False
        '
        'lblRLWTimeRemaining
        '
        Me.lblRLWTimeRemaining.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRLWTimeRemaining.ForeColor = System.Drawing.Color.Red
        Me.lblRLWTimeRemaining.Location = New System.Drawing.Point(114, 191)
        Me.lblRLWTimeRemaining.Name = "lblRLWTimeRemaining"
        Me.lblRLWTimeRemaining.Size = New System.Drawing.Size(273, 23)
        Me.lblRLWTimeRemaining.TabIndex = 21
        Me.lblRLWTimeRemaining.Text = "TIME REMAINING: 0 MIN 0 SEC"
        Me.lblRLWTimeRemaining.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picRLWIcon
        '
        Me.picRLWIcon.Image = CType(resources.GetObject("picRLWIcon.Image"), System.Drawing.Image)
        Me.picRLWIcon.Location = New System.Drawing.Point(10, 29)
        Me.picRLWIcon.Name = "picRLWIcon"
        Me.picRLWIcon.Size = New System.Drawing.Size(32, 32)
        Me.picRLWIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picRLWIcon.TabIndex = 19
        Me.picRLWIcon.TabStop = False
        '
        'btnRLWYes
        '
        Me.btnRLWYes.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnRLWYes.BackColor = System.Drawing.SystemColors.Control
        Me.btnRLWYes.Location = New System.Drawing.Point(170, 228)
        Me.btnRLWYes.Name = "btnRLWYes"
        Me.btnRLWYes.Size = New System.Drawing.Size(67, 30)
        Me.btnRLWYes.TabIndex = 16
        Me.btnRLWYes.Text = "&Yes"
        Me.btnRLWYes.UseVisualStyleBackColor = True
        '
        'btnRLWNo
        '
        Me.btnRLWNo.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnRLWNo.BackColor = System.Drawing.SystemColors.Control
        Me.btnRLWNo.Location = New System.Drawing.Point(264, 228)
        Me.btnRLWNo.Name = "btnRLWNo"
        Me.btnRLWNo.Size = New System.Drawing.Size(67, 30)
        Me.btnRLWNo.TabIndex = 17
        Me.btnRLWNo.Text = "&No"
        Me.btnRLWNo.UseVisualStyleBackColor = True
        '
        'lblRLWTitle
        '
        Me.lblRLWTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRLWTitle.BackColor = System.Drawing.Color.White
        Me.lblRLWTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRLWTitle.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.lblRLWTitle.Location = New System.Drawing.Point(-1, -1)
        Me.lblRLWTitle.Name = "lblRLWTitle"
        Me.lblRLWTitle.Size = New System.Drawing.Size(502, 21)
        Me.lblRLWTitle.TabIndex = 13
        Me.lblRLWTitle.Text = "Record Lock Expiring!"
        Me.lblRLWTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRLWBottomBox
        '
        Me.lblRLWBottomBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRLWBottomBox.BackColor = System.Drawing.Color.White
        Me.lblRLWBottomBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRLWBottomBox.Location = New System.Drawing.Point(-1, 225)
        Me.lblRLWBottomBox.Name = "lblRLWBottomBox"
        Me.lblRLWBottomBox.Size = New System.Drawing.Size(502, 35)
        Me.lblRLWBottomBox.TabIndex = 18
        '
        'lblRLWInstructions
        '
        Me.lblRLWInstructions.AutoSize = True
        Me.lblRLWInstructions.Location = New System.Drawing.Point(52, 29)
        Me.lblRLWInstructions.Name = "lblRLWInstructions"
        Me.lblRLWInstructions.Size = New System.Drawing.Size(422, 144)
        Me.lblRLWInstructions.TabIndex = 20
        Me.lblRLWInstructions.Text = resources.GetString("lblRLWInstructions.Text")
        '
        'pnlRecordLockExpired
        '
        Me.pnlRecordLockExpired.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlRecordLockExpired.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRecordLockExpired.Controls.Add(Me.picRLEIcon)
        Me.pnlRecordLockExpired.Controls.Add(Me.btnRLEOK)
        Me.pnlRecordLockExpired.Controls.Add(Me.lblRLEX)
        Me.pnlRecordLockExpired.Controls.Add(Me.lblRLEBottomBox)
        Me.pnlRecordLockExpired.Controls.Add(Me.lblRLEInstructions)
        Me.pnlRecordLockExpired.Controls.Add(Me.lblRLETitle)
        Me.pnlRecordLockExpired.Location = New System.Drawing.Point(0, 10000)
        Me.pnlRecordLockExpired.Name = "pnlRecordLockExpired"
        Me.pnlRecordLockExpired.Size = New System.Drawing.Size(469, 187)
        Me.pnlRecordLockExpired.TabIndex = 2
        Me.pnlRecordLockExpired.Tag = "btnRLEOK"
        Me.pnlRecordLockExpired.Visible = False
        '
        'picRLEIcon
        '
        Me.picRLEIcon.Image = CType(resources.GetObject("picRLEIcon.Image"), System.Drawing.Image)
        Me.picRLEIcon.Location = New System.Drawing.Point(10, 29)
        Me.picRLEIcon.Name = "picRLEIcon"
        Me.picRLEIcon.Size = New System.Drawing.Size(32, 32)
        Me.picRLEIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picRLEIcon.TabIndex = 19
        Me.picRLEIcon.TabStop = False
        '
        'btnRLEOK
        '
        Me.btnRLEOK.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnRLEOK.BackColor = System.Drawing.SystemColors.Control
        Me.btnRLEOK.Location = New System.Drawing.Point(200, 154)
        Me.btnRLEOK.Name = "btnRLEOK"
        Me.btnRLEOK.Size = New System.Drawing.Size(67, 30)
        Me.btnRLEOK.TabIndex = 16
        Me.btnRLEOK.Text = "&OK"
        Me.btnRLEOK.UseVisualStyleBackColor = True
        '
        'lblRLEBottomBox
        '
        Me.lblRLEBottomBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRLEBottomBox.BackColor = System.Drawing.Color.White
        Me.lblRLEBottomBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRLEBottomBox.Location = New System.Drawing.Point(-1, 151)
        Me.lblRLEBottomBox.Name = "lblRLEBottomBox"
        Me.lblRLEBottomBox.Size = New System.Drawing.Size(469, 35)
        Me.lblRLEBottomBox.TabIndex = 18
        '
        'lblRLEInstructions
        '
        Me.lblRLEInstructions.AutoSize = True
        Me.lblRLEInstructions.Location = New System.Drawing.Point(51, 29)
        Me.lblRLEInstructions.Name = "lblRLEInstructions"
        Me.lblRLEInstructions.Size = New System.Drawing.Size(403, 112)
        Me.lblRLEInstructions.TabIndex = 20
        Me.lblRLEInstructions.Text = resources.GetString("lblRLEInstructions.Text")
        '
        'lblRLETitle
        '
        Me.lblRLETitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRLETitle.BackColor = System.Drawing.Color.White
        Me.lblRLETitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRLETitle.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.lblRLETitle.Location = New System.Drawing.Point(-1, -1)
        Me.lblRLETitle.Name = "lblRLETitle"
        Me.lblRLETitle.Size = New System.Drawing.Size(469, 21)
        Me.lblRLETitle.TabIndex = 13
        Me.lblRLETitle.Text = "Record Lock has Expired!"
        Me.lblRLETitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer_RecordLockWarning
        '
        Me.Timer_RecordLockWarning.Enabled = True
        Me.Timer_RecordLockWarning.Interval = 1000
        '
        'frmEditPolicy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(757, 671)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.pnlLightBox)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmEditPolicy"
        Me.Text = "Edit Policy Information"
        Me.BottomTabs.ResumeLayout(False)
        Me.tabPolicy.ResumeLayout(False)
        Me.tabPolicy.PerformLayout()
        Me.grpPolicyTop.ResumeLayout(False)
        Me.grpPolicyTop.PerformLayout()
        Me.grpPolicyBottom.ResumeLayout(False)
        Me.grpPolicyBottom.PerformLayout()
        Me.pnlMGA.ResumeLayout(False)
        Me.pnlMGA.PerformLayout()
        Me.tabCODetails.ResumeLayout(False)
        Me.tabCODetails.PerformLayout()
        Me.grpCOInfo.ResumeLayout(False)
        Me.grpCOInfo.PerformLayout()
        Me.grpCOQuoteInfo.ResumeLayout(False)
        Me.grpCOQuoteInfo.PerformLayout()
        Me.grpCOCommercialGeneralLiability.ResumeLayout(False)
        Me.grpCOCommercialGeneralLiability.PerformLayout()
        Me.grpCOCommericialProperty.ResumeLayout(False)
        Me.grpCOCommericialProperty.PerformLayout()
        Me.grpCOPropertyDetails.ResumeLayout(False)
        Me.grpCOPropertyDetails.PerformLayout()
        Me.tabCGLDetails.ResumeLayout(False)
        Me.tabCGLDetails.PerformLayout()
        Me.tabHODetails.ResumeLayout(False)
        Me.grpHORatingInformation.ResumeLayout(False)
        Me.grpHORatingInformation.PerformLayout()
        Me.grpHOCoverages.ResumeLayout(False)
        Me.grpHOCoverages.PerformLayout()
        Me.tabMHDetails.ResumeLayout(False)
        Me.grpMHRatingInformation.ResumeLayout(False)
        Me.grpMHRatingInformation.PerformLayout()
        Me.grpMHCoverages.ResumeLayout(False)
        Me.grpMHCoverages.PerformLayout()
        Me.tabDrivers.ResumeLayout(False)
        Me.pnlDriver.ResumeLayout(False)
        Me.pnlDriver.PerformLayout()
        Me.pnlViolations.ResumeLayout(False)
        Me.pnlViolations.PerformLayout()
        CType(Me.rgvViolations.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgvViolations, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDrvSR22.ResumeLayout(False)
        Me.grpDrvSR22.PerformLayout()
        Me.pnlDriverList.ResumeLayout(False)
        Me.pnlDriverListButtons.ResumeLayout(False)
        Me.tabOwners.ResumeLayout(False)
        Me.pnlOwner.ResumeLayout(False)
        Me.pnlOwner.PerformLayout()
        Me.pnlOwnerList.ResumeLayout(False)
        Me.tabContactInfo.ResumeLayout(False)
        Me.tabContactInfo.PerformLayout()
        Me.tabHousehold.ResumeLayout(False)
        Me.pnlPerson.ResumeLayout(False)
        Me.pnlPerson.PerformLayout()
        Me.pnlPersonList.ResumeLayout(False)
        Me.pnlPersonListButtons.ResumeLayout(False)
        Me.tabCoverage.ResumeLayout(False)
        Me.tabCoverage.PerformLayout()
        Me.tabVehicles.ResumeLayout(False)
        Me.pnlVehicle.ResumeLayout(False)
        Me.pnlVehicle.PerformLayout()
        Me.pnlVehicleList.ResumeLayout(False)
        Me.pnlVehicleListButtons.ResumeLayout(False)
        Me.tabCustom.ResumeLayout(False)
        CType(Me.rgvCustom.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgvCustom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAccounting.ResumeLayout(False)
        Me.pnlPaymentInfo.ResumeLayout(False)
        Me.pnlPaymentInfo.PerformLayout()
        Me.pnlCommissionVisibility.ResumeLayout(False)
        Me.pnlCommissionVisibility.PerformLayout()
        Me.pnlSecAgentComm.ResumeLayout(False)
        Me.pnlSecAgentComm.PerformLayout()
        Me.pnlTotals.ResumeLayout(False)
        Me.pnlTotals.PerformLayout()
        Me.tabAddlInfo.ResumeLayout(False)
        Me.tabAddlInfo.PerformLayout()
        Me.grpMemo.ResumeLayout(False)
        Me.grpMemo.PerformLayout()
        Me.grpPreviousInsurance.ResumeLayout(False)
        Me.grpPreviousInsurance.PerformLayout()
        Me.grpReference.ResumeLayout(False)
        Me.grpReference.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlFooter.ResumeLayout(False)
        Me.pnlFooter.PerformLayout()
        Me.pnlEditArea.ResumeLayout(False)
        Me.pnlEditArea.PerformLayout()
        Me.pnlCorp.ResumeLayout(False)
        Me.pnlCorp.PerformLayout()
        Me.pnlPhone.ResumeLayout(False)
        Me.pnlPhone.PerformLayout()
        Me.pnlInsured.ResumeLayout(False)
        Me.pnlInsured.PerformLayout()
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlHeader.PerformLayout()
        Me.pnlEndorsementManager.ResumeLayout(False)
        Me.pnlEndorsementManager.PerformLayout()
        Me.grpEndPremium.ResumeLayout(False)
        Me.grpEndPremium.PerformLayout()
        Me.pnlLightBox.ResumeLayout(False)
        Me.pnlCommissionChooser.ResumeLayout(False)
        Me.pnlCommissionChooser.PerformLayout()
        CType(Me.rgvCommissions.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgvCommissions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRecordLockWarning.ResumeLayout(False)
        Me.pnlRecordLockWarning.PerformLayout()
        CType(Me.picRLWIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRecordLockExpired.ResumeLayout(False)
        Me.pnlRecordLockExpired.PerformLayout()
        CType(Me.picRLEIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
