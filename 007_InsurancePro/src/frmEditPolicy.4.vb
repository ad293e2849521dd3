' Binds the controls of the CGL, CO and MH detail tabs and the contact-information tab to the
' current policy objects, and computes the commission and premium totals shown on the form. Each
' detail-tab binder casts PolicyHolder.Policy to one concrete policy type, so it may run only when
' the policy is of that type. Every binding writes back on validation except DOB and education
' level, which write back as soon as the control property changes. The agency commission is
' written to txtCommission, and both agent calculations read it from there, so
' CalculateAgencyCommission must run before them. Each commission method refuses to change a
' commission that is already marked paid.
Option Explicit On

Imports System.Math
Imports System.ComponentModel
Imports Telerik.WinControls.UI
Imports PRISATRO.Utilities
Imports InsurancePro.Resources_and_Settings

Partial Public Class frmEditPolicy
    Inherits System.Windows.Forms.Form

#Region "Data-Binding Activity During Load"


    ''' <summary>
    ''' DirectCast throws InvalidCastException unless PolicyHolder.Policy is a CGLPolicy. No
    ''' bindings are cleared first, so running this twice on the same controls makes
    ''' DataBindings.Add throw for a property that is already bound.
    ''' </summary>
    Private Sub BindCGLDetailsTabData()
        Dim CGLPolicy = DirectCast(PolicyHolder.Policy, CGLPolicy)
        ' With formatting disabled, the business type passes through as plain text in both
        ' directions.
        txtCGLBusinessType.DataBindings.Add(New Binding("Text", CGLPolicy, "BusinessType", False, DataSourceUpdateMode.OnValidation))
        ' Formatting is enabled with NullValue 0 and format "F2", so a null amount shows as 0 and
        ' an amount of 25000 shows as "25000.00" with no thousands separator.
        cboCGLGeneralAggregate.DataBindings.Add(New Binding("Text", CGLPolicy, "GenAggregateAmount", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
        cboCGLProductsAggregate.DataBindings.Add(New Binding("Text", CGLPolicy, "ProductsAggregateAmount", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
        cboCGLPersonalAndAdvertisingInjury.DataBindings.Add(New Binding("Text", CGLPolicy, "PersonalAdvertisingInjuryLimit", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
        cboCGLEachOccurrence.DataBindings.Add(New Binding("Text", CGLPolicy, "EachOccurrenceAmount", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
        cboCGLFireDamage.DataBindings.Add(New Binding("Text", CGLPolicy, "FireDamageLimit", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
        cboCGLMedical.DataBindings.Add(New Binding("Text", CGLPolicy, "MedPayLimit", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
        txtCGLAnnualReceipts.DataBindings.Add(New Binding("Text", CGLPolicy, "AnnualReceipts", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
    End Sub

    Private Sub BindCODetailsTabData()
        ' Same cast and single-call rule as the CGL binder, but for a COPolicy. Most fields bind
        ' to the CO policy, but one binds to the policy holder.
        Dim COPolicy As COPolicy = DirectCast(PolicyHolder.Policy, COPolicy)
        txtCOBusinessType.DataBindings.Add(New Binding("Text", COPolicy, "BusinessType", False, DataSourceUpdateMode.OnValidation))
        txtCOYearsOfExperience.DataBindings.Add(New Binding("Text", COPolicy, "YearsOfExperience", False, DataSourceUpdateMode.OnValidation))
        txtCOSpecialLicense.DataBindings.Add(New Binding("Text", COPolicy, "SpecialLicense", False, DataSourceUpdateMode.OnValidation))
        ' The "d" format shows whole numbers unpadded, so 12 employees displays as "12".
        txtCONumberOfEmployees.DataBindings.Add(New Binding("Text", COPolicy, "NumberOfEmployees", True, DataSourceUpdateMode.OnValidation, 0, "d"))
        txtCOPayroll.DataBindings.Add(New Binding("Text", COPolicy, "PayrollAmount", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
        txtCOCurrentInsurance.DataBindings.Add(New Binding("Text", COPolicy, "CurrentInsurance", False, DataSourceUpdateMode.OnValidation))
        ' The expiring date is bound to the policy holder's RenewalDate, not to the CO policy. A
        ' null date shows as PRISATROConstants.InvalidDate.
        dtpCOCurrentInsuranceExpiring.DataBindings.Add(New Binding("Text", PolicyHolder, "RenewalDate", True, DataSourceUpdateMode.OnValidation, PRISATROConstants.InvalidDate, "MM/dd/yyyy"))
        ' This overload of DataBindings.Add builds the Binding itself, and its NullValue of False
        ' leaves the box unchecked when the property is null.
        chkCOCommercialProperty.DataBindings.Add("Checked", COPolicy, "HasProperty", False, DataSourceUpdateMode.OnValidation, False)
        txtCOBuilding.DataBindings.Add(New Binding("Text", COPolicy, "BuildingAmount", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
        txtCOContents.DataBindings.Add(New Binding("Text", COPolicy, "ContentsAmount", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
        txtCOLossOfEarnings.DataBindings.Add(New Binding("Text", COPolicy, "LossOfEarningsAmount", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
        txtCOPumpCanopy.DataBindings.Add(New Binding("Text", COPolicy, "PumpCanopyAmount", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
        txtCOSign.DataBindings.Add(New Binding("Text", COPolicy, "SignAmount", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
        txtCOGlass.DataBindings.Add(New Binding("Text", COPolicy, "GlassAmount", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
        txtCOOwnLease.DataBindings.Add(New Binding("Text", COPolicy, "OwnedLeased", False, DataSourceUpdateMode.OnValidation))
        ' A null construction year displays as eight years before the current year taken from
        ' LocalTime.
        txtCOYear.DataBindings.Add(New Binding("Text", COPolicy, "YearOfConstruction", True, DataSourceUpdateMode.OnValidation, LocalTime.Date.Year - 8, "d"))
        txtCOArea.DataBindings.Add(New Binding("Text", COPolicy, "Area", True, DataSourceUpdateMode.OnValidation, 0, "d"))
        ' A null roof age displays as 8.
        txtCOAgeOfRoof.DataBindings.Add(New Binding("Text", COPolicy, "AgeOfRoof", True, DataSourceUpdateMode.OnValidation, 8, "d"))
        txtCOConstruction.DataBindings.Add(New Binding("Text", COPolicy, "Construction", False, DataSourceUpdateMode.OnValidation))
        chkCOHasAlarm.DataBindings.Add("Checked", COPolicy, "HasAlarm", False, DataSourceUpdateMode.OnValidation, False)
        chkCOCommercialGeneralLiability.DataBindings.Add("Checked", COPolicy, "HasGenLiab", False, DataSourceUpdateMode.OnValidation, False)
        cboCOGeneralAggregate.DataBindings.Add(New Binding("Text", COPolicy, "GenAggregateAmount", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
        cboCOProductsAggregate.DataBindings.Add(New Binding("Text", COPolicy, "ProductsAggregateAmount", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
        cboCOPersonalAndAdvertisingInjury.DataBindings.Add(New Binding("Text", COPolicy, "PersonalAdvertisingInjuryLimit", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
        cboCOEachOccurrence.DataBindings.Add(New Binding("Text", COPolicy, "EachOccurrenceAmount", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
        cboCOFireDamage.DataBindings.Add(New Binding("Text", COPolicy, "FireDamageLimit", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
        cboCOMedical.DataBindings.Add(New Binding("Text", COPolicy, "MedPayLimit", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
        txtCOAnnualReceipts.DataBindings.Add(New Binding("Text", COPolicy, "AnnualReceipts", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
        ' A null renewal date leaves the picker at InvalidDate, so it is moved to today. Because
        ' this binding updates on validation, the new date reaches RenewalDate only when the
        ' picker later validates.
        If dtpCOCurrentInsuranceExpiring.Value = PRISATROConstants.InvalidDate Then
            dtpCOCurrentInsuranceExpiring.Value = LocalTime.Date
        End If
    End Sub

    Private Sub BindMHDetailsTabData()
        ' Same cast and single-call rule for an MHPolicy. Money fields use "F2" with 0 for null,
        ' and the text fields pass through unformatted.
        Dim MHPolicy As MHPolicy = DirectCast(PolicyHolder.Policy, MHPolicy)
        txtMHValue.DataBindings.Add(New Binding("Text", MHPolicy, "Value", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
        txtMHContents.DataBindings.Add(New Binding("Text", MHPolicy, "ContentsAmount", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
        txtMHTheft.DataBindings.Add(New Binding("Text", MHPolicy, "TheftAmount", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
        txtMHAdjacentStructure.DataBindings.Add(New Binding("Text", MHPolicy, "AdjacentStructureAmount", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
        txtMHReplacementCost.DataBindings.Add(New Binding("Text", MHPolicy, "ReplacementCostAmount", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
        cboMHLiability.DataBindings.Add(New Binding("text", MHPolicy, "LiabLimit", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
        cboMHFlood.DataBindings.Add(New Binding("Text", MHPolicy, "FloodLimit", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
        cboMHDeductible.DataBindings.Add(New Binding("Text", MHPolicy, "Deductible", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
        txtMHMake.DataBindings.Add(New Binding("Text", MHPolicy, "Make", False, DataSourceUpdateMode.OnValidation))
        txtMHModel.DataBindings.Add(New Binding("Text", MHPolicy, "Model", False, DataSourceUpdateMode.OnValidation))
        ' "D" formats an integer the same way as "d". A null build year shows as eight years
        ' before the current year.
        txtMHYear.DataBindings.Add(New Binding("Text", MHPolicy, "YearBuilt", True, DataSourceUpdateMode.OnValidation, LocalTime.Date.Year - 8, "D"))
        txtMHLengthWidth.DataBindings.Add(New Binding("Text", MHPolicy, "LengthWidth", False, DataSourceUpdateMode.OnValidation))
        txtMHTiedDown.DataBindings.Add(New Binding("Text", MHPolicy, "TiedDown", False, DataSourceUpdateMode.OnValidation))
        txtMHSidingType.DataBindings.Add(New Binding("Text", MHPolicy, "TypeOfSiding", False, DataSourceUpdateMode.OnValidation))
        txtMHParkName.DataBindings.Add(New Binding("Text", MHPolicy, "ParkName", False, DataSourceUpdateMode.OnValidation))
        txtMHSkirted.DataBindings.Add(New Binding("Text", MHPolicy, "Skirted", False, DataSourceUpdateMode.OnValidation))
        txtMHFirePlace.DataBindings.Add(New Binding("Text", MHPolicy, "FirePlace", False, DataSourceUpdateMode.OnValidation))
        ' Uses the Binding constructor directly rather than the Add overload used for the CO check
        ' boxes. A null flag still shows unchecked.
        chkMHInsideCityLimits.DataBindings.Add(New Binding("Checked", MHPolicy, "InsideCityLimits", False, DataSourceUpdateMode.OnValidation, False))
    End Sub
    ''' <summary>
    ''' Unlike the detail-tab binders, this one clears every contact control's bindings before
    ''' adding new ones, so it can run repeatedly. The DOB Validating handler relies on that.
    ''' </summary>
    Private Sub BindContactInformationTabData()
        txtConInfoFirstName.DataBindings.Clear()
        txtConInfoLastName.DataBindings.Clear()
        txtConInfoSSN.DataBindings.Clear()
        dtpConInfoDOB.DataBindings.Clear()
        txtConInfoAge.DataBindings.Clear()
        cboConInfoGender.DataBindings.Clear()
        txtConInfoDriverLicense.DataBindings.Clear()
        txtConInfoCellPhone.DataBindings.Clear()
        txtConInfoOccup.DataBindings.Clear()
        txtConInfoOccIndustry.DataBindings.Clear()
        cboConInfoEdLevel.DataBindings.Clear()

        ' Insured is read again on every call, so rebinding always targets the person currently
        ' attached to the policy.
        Dim InsuredPerson As Person = PolicyHolder.Policy.Insured
        txtConInfoFirstName.DataBindings.Add(New Binding("Text", InsuredPerson, "FirstName", False, DataSourceUpdateMode.OnValidation))
        txtConInfoLastName.DataBindings.Add(New Binding("Text", InsuredPerson, "LastName", False, DataSourceUpdateMode.OnValidation))
        txtConInfoSSN.DataBindings.Add(New Binding("Text", InsuredPerson, "SSN", False, DataSourceUpdateMode.OnValidation))
        ' DOB writes back on every change to the picker's Value, not on validation like the other
        ' fields. A null DOB is shown as PRISATROConstants.InvalidDate.
        dtpConInfoDOB.DataBindings.Add(New Binding("Value", InsuredPerson, "DOB", True, DataSourceUpdateMode.OnPropertyChanged, PRISATROConstants.InvalidDate, "MM/dd/yyyy"))
        ' Age is bound as unformatted text on validation, like the name fields.
        txtConInfoAge.DataBindings.Add(New Binding("Text", InsuredPerson, "Age", False, DataSourceUpdateMode.OnValidation))
        cboConInfoGender.DataBindings.Add(New Binding("Text", InsuredPerson, "Sex", False, DataSourceUpdateMode.OnValidation))
        txtConInfoDriverLicense.DataBindings.Add(New Binding("Text", InsuredPerson, "DrvLicenseNumber", False, DataSourceUpdateMode.OnValidation))
        txtConInfoCellPhone.DataBindings.Add(New Binding("Text", InsuredPerson, "OtherCellPhone", False, DataSourceUpdateMode.OnValidation))
        txtConInfoOccup.DataBindings.Add(New Binding("Text", InsuredPerson, "Occup", False, DataSourceUpdateMode.OnValidation))
        txtConInfoOccIndustry.DataBindings.Add(New Binding("Text", InsuredPerson, "OccIndustry", False, DataSourceUpdateMode.OnValidation))
        ' SelectedValue with OnPropertyChanged pushes the chosen education level to the person as
        ' soon as the selection changes.
        cboConInfoEdLevel.DataBindings.Add(New Binding("SelectedValue", InsuredPerson, "EdLevel", False, DataSourceUpdateMode.OnPropertyChanged))
        ' Because the DOB binding updates on property change, this default of 30 years before
        ' today is written straight into InsuredPerson.DOB rather than waiting for validation.
        If dtpConInfoDOB.Value = PRISATROConstants.InvalidDate Then
            dtpConInfoDOB.Value = LocalTime.Date.AddYears(-30)
        End If
    End Sub

#End Region

#Region " Contact Information Tab Validation "

    ''' <summary>
    ''' Skipped while FormLoading is set, so setting the picker during load does not trigger a
    ''' rebind partway through loading.
    ''' </summary>
    Private Sub dtpConInfoDOB_Validating(sender As Object, e As CancelEventArgs) Handles dtpConInfoDOB.Validating
        If FormLoading Then
            Exit Sub
        End If
        ' Rebuilding the contact bindings makes every contact control reread its property from the
        ' insured person after the DOB edit.
        BindContactInformationTabData()
    End Sub

#End Region

#Region " Calculation Methods "

    ''' <summary>
    ''' Computes the agency commission as a base amount times Policy.AgencyCommissionRate and shows
    ''' it in txtCommission. Company index 0 counts as no company, and the method also needs a
    ''' selected row in rgvCommissions.
    ''' </summary>
    Private Sub CalculateAgencyCommission()
        If cboCompany.SelectedIndex = 0 OrElse rgvCommissions.SelectedRows.Count = 0 Then
            Exit Sub
        End If

        ' Once the initial agency commission is flagged paid, or has any AmountPaid above 0, the
        ' value is locked and only a warning is shown.
        If m_oPolicyHolder.Policy.Commissions IsNot Nothing AndAlso
            m_oPolicyHolder.Policy.Commissions.InitialAgencyCommission IsNot Nothing AndAlso
            (m_oPolicyHolder.Policy.Commissions.InitialAgencyCommission.CommissionPaid OrElse (m_oPolicyHolder.Policy.Commissions.InitialAgencyCommission.AmountPaid > 0)) Then
            MessageBox.Show("Warning: You cannot change the commission value at this time. The initial commission has already been marked as paid and/or reconciled. If you need to modify this value, we suggest creating an endorsement.", "INVALID VALUE CHANGE REQUEST", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Dim agencyComm As Double = 0
            Dim premium As Double = DataConvert.ToDouble(txtPremium.Text, 0)
            Dim downPayment As Double = DataConvert.ToDouble(txtDownPayment.Text, 0)

            ' The company's CommissionBase flag picks the base. When False, the commissionable
            ' initial-term premium is used, so 1200 at a rate of 0.10 gives 120. When True, the
            ' commissionable down payment is used instead.
            If Not Companies(cboCompany.SelectedIndex).CommissionBase Then
                agencyComm = (m_oPolicyHolder.Policy.CommissionableInitialTermPremium(m_oPolicyHolder)) * m_oPolicyHolder.Policy.AgencyCommissionRate
            Else
                agencyComm = (m_oPolicyHolder.Policy.CommissionableDownPayment(m_oPolicyHolder)) * m_oPolicyHolder.Policy.AgencyCommissionRate
            End If

            ' "F2" stores two decimals, so 120 becomes "120.00". The agent calculations read this
            ' text back as their agency figure.
            txtCommission.Text = agencyComm.ToString("F2")
        End If
    End Sub
    ''' <summary>
    ''' Computes the primary agent's commission from the agent list entry at cboAgent.SelectedIndex.
    ''' The result is either that agent's flat fee or a percentage of the agency commission text.
    ''' </summary>
    Private Sub CalculateAgentCommission()
        Dim oAgentInfoItem As ListClasses.AgentInfo
        Dim CurrentAgentCommission As Double = 0
        Try
            ' An index outside the agent list, such as -1 when nothing is selected, raises
            ' ArgumentOutOfRangeException here, which ends the method with a message before any
            ' value changes.
            oAgentInfoItem = Agents(cboAgent.SelectedIndex)
        Catch ex As ArgumentOutOfRangeException
            MessageBox.Show("I'm sorry. InsurancePro could not determine who your selected primary agent is on this policy.", "Error determining primary agent", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End Try
        Dim agentCommissionPercent As Double = DataConvert.ToDouble(Agents(cboAgent.SelectedIndex).CommissionPercent, 0)
        ' This reads the displayed agency commission, not a recomputed one, so it reflects the
        ' last CalculateAgencyCommission result or any manual edit.
        Dim agencyCommission As Double = DataConvert.ToDouble(txtCommission.Text, 0)

        If m_oPolicyHolder.Policy.Commissions IsNot Nothing Then
            ' Any initial agent commission for the primary agent's link ID that is flagged paid
            ' blocks the update entirely.
            For Each comm In m_oPolicyHolder.Policy.Commissions.InitialAgentCommission
                If comm.AgentID = m_oPolicyHolder.AgentLinkID AndAlso comm.CommissionPaid = True Then
                    MessageBox.Show("WARNING: Unable to update the commission for the primary agent on this policy because it has already been marked as paid or reconciled. To update the net value due to this agent, please consider creating a new endorsement.", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
            Next
        End If

        If cboAgent.Text = "No Agent Selected" OrElse String.IsNullOrEmpty(cboAgent.Text) Then
            'never change CurrentAgentCommission from 0 if there is no agent selected.

        Else
            ' A positive flat fee overrides the percentage. With an agency commission of 120 and
            ' CommissionPercent 0.5 the result is 60.00, but a flat fee of 25 gives 25.00 whatever
            ' the agency figure.
            If Agents(cboAgent.SelectedIndex).FlatFee > 0 Then
                CurrentAgentCommission = Agents(cboAgent.SelectedIndex).FlatFee
            Else
                CurrentAgentCommission = agencyCommission * agentCommissionPercent
            End If
        End If
        txtAgentComm.Text = CurrentAgentCommission.ToString("F2")
        ' The policy holder's stored AgentCommission string is updated only while
        ' pnlCommissionVisibility is hidden. Otherwise only the text box changes.
        If Not pnlCommissionVisibility.Visible Then PolicyHolder.AgentCommission = CurrentAgentCommission.ToString("F2")
    End Sub

    ''' <summary>
    ''' Mirrors CalculateAgentCommission for the secondary agent, using cboAgent2, AgentLinkID2,
    ''' txtAgentComm2 and AgentCommission2. It reads the same agency commission text, so both
    ''' agents' percentages apply to the same base.
    ''' </summary>
    Private Sub CalculateAgentCommission2()
        Dim oAgentInfoItem As ListClasses.AgentInfo
        Dim CurrentAgentCommission As Double = 0
        Try
            oAgentInfoItem = Agents(cboAgent2.SelectedIndex)
        Catch ex As ArgumentOutOfRangeException
            MessageBox.Show("I'm sorry. InsurancePro could not determine who your selected secondary agent is on this policy.", "Error determining secondary agent", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End Try
        Dim agentCommissionPercent As Double = DataConvert.ToDouble(Agents(cboAgent2.SelectedIndex).CommissionPercent, 0)
        Dim agencyCommission As Double = DataConvert.ToDouble(txtCommission.Text, 0)

        If m_oPolicyHolder.Policy.Commissions IsNot Nothing Then
            For Each comm In m_oPolicyHolder.Policy.Commissions.InitialAgentCommission
                ' The paid check matches on the secondary link ID, so a paid primary commission
                ' does not block this update.
                If comm.AgentID = m_oPolicyHolder.AgentLinkID2 AndAlso comm.CommissionPaid = True Then
                    MessageBox.Show("WARNING: Unable to update the commission for the secondary agent on this policy because it has already been marked as paid or reconciled. To update the net value due to this agent, please consider creating a new endorsement.", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
            Next
        End If

        If cboAgent2.Text = "No Agent Selected" OrElse String.IsNullOrEmpty(cboAgent2.Text) Then
            'never change CurrentAgentCommission from 0 if there is no agent selected.

        Else
            If Agents(cboAgent2.SelectedIndex).FlatFee > 0 Then
                CurrentAgentCommission = Agents(cboAgent2.SelectedIndex).FlatFee
            Else
                CurrentAgentCommission = agencyCommission * agentCommissionPercent
            End If
        End If
        txtAgentComm2.Text = CurrentAgentCommission.ToString("F2")
        ' As for the primary agent, AgentCommission2 is written only while the commission panel is
        ' hidden.
        If Not pnlCommissionVisibility.Visible Then PolicyHolder.AgentCommission2 = CurrentAgentCommission.ToString("F2")
    End Sub

    ''' <summary>
    ''' Fills four display fields from the policy's premium values and the fee, add-on and
    ''' agency-fee text boxes. The prorated total uses "F2" and the others use the culture's
    ''' currency format.
    ''' </summary>
    Private Sub CalculateTotalPremium()
        Dim ProratedPremiumValue As Double = DataConvert.ToDouble(PolicyHolder.Policy.FullTermProratedPremium, 0)
        ' The prorated total is the prorated premium plus company fees and tax, add-ons and agency
        ' fee. For example, 500 + 25 + 10 + 15 shows "550.00".
        lblProratedTotalValue.Text = (DataConvert.ToDouble(ProratedPremiumValue, 0) + DataConvert.ToDouble(txtCompanyFeesAndTax.Text, 0) + DataConvert.ToDouble(txtAddons.Text, 0) + DataConvert.ToDouble(txtAgencyFee.Text, 0)).ToString("F2")
        ' The total premium covers only the full-term premium plus add-ons. Fees appear separately
        ' in the two lines that follow.
        txtTotalPremium.Text = (DataConvert.ToDouble(PolicyHolder.Policy.FullTermPremium, 0) + DataConvert.ToDouble(txtAddons.Text, 0)).ToString("c")
        txtTotalCompanyFeeValue.Text = DataConvert.ToDouble(txtCompanyFeesAndTax.Text, 0).ToString("c")
        txtTotalAgencyFee.Text = DataConvert.ToDouble(txtAgencyFee.Text, 0).ToString("c")
        ' The grand total adds fees, agency fee and add-ons to the initial premium plus the summed
        ' endorsement premium changes, so it can differ from the full-term and prorated figures
        ' above.
        txtTotalValue.Text = (DataConvert.ToDouble(txtCompanyFeesAndTax.Text, 0) + DataConvert.ToDouble(txtAgencyFee.Text, 0) + DataConvert.ToDouble(txtAddons.Text, 0) + m_oPolicyHolder.Policy.InitialPremium + m_oPolicyHolder.Policy.Endorsements.GetTotalPremiumChanges).ToString("c")
    End Sub

#End Region


End Class
