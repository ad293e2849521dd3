Imports PRISATROLib

''' <summary>
''' Commits bridged policyholders into the core records. Each upload saves first so the target
''' RecordID exists, then moves certificates, fees and notes keyed on the bridge's RecordID, and
''' deletes the bridge only after those moves.
''' </summary>
Public Module BridgeCommitter

    ''' <param name="BridgedPolicyHolder"></param>
    ''' <param name="actionAgent"></param>
    Public Function UploadHomeBridge(ByVal BridgedPolicyHolder As PolicyHolder, ByVal actionAgent As Agent, ByVal SystemConfig As IPSystem) As PolicyHolder
        ' The reset and save below act on the result of Clone, while BridgedPolicyHolder.RecordID
        ' is still read afterwards as the key of the bridge to convert and delete.
        Dim savedBridgedPolicy As PolicyHolder
        ' Make a copy of the bridged policyholder information
        savedBridgedPolicy = BridgedPolicyHolder.Clone()
        ' Prepare the copy for saving
        PrepareBridgedPolicyHolderForSave(savedBridgedPolicy)
        ' Save it!
        PolicyHolderSqlDbPersistence.Save(SystemConfig, savedBridgedPolicy)

        ' Convert bridged certificates to core
        LienholderSqlDbPersistence.ConvertBridgedCertificatesToLive(SystemConfig, BridgedPolicyHolder.RecordID, savedBridgedPolicy.RecordID)

        ' Convert bridged agency fee to core
        AgencyFeeSqlDbPersistence.ConvertBridgedFeeToLive(SystemConfig, BridgedPolicyHolder.RecordID, savedBridgedPolicy.RecordID)

        ' Convert the bridged notes to core
        BridgedNoteSqlDbPersistence.ConvertBridgedNotesToLive(SystemConfig, BridgedPolicyHolder.RecordID, savedBridgedPolicy.RecordID)

        ' Delete the bridge
        PolicyHolderSqlDbPersistence.DeleteBridge(SystemConfig, BridgedPolicyHolder.RecordID)

        ' Generate note
        GenerateNoteForBridge(savedBridgedPolicy, actionAgent, SystemConfig)

        Return savedBridgedPolicy
    End Function

    ''' <summary>
    ''' Uploads a bridged policyholder to the core database.
    ''' </summary>
    Public Function UploadBridge(ByVal BridgedPolicyHolder As PolicyHolder, ByVal actionAgent As Agent, ByVal SystemConfig As IPSystem) As PolicyHolder
        ' Same steps as UploadHomeBridge, but the save goes through ObjectSqlDbPersistence instead
        ' of PolicyHolderSqlDbPersistence.Save.
        Dim savedBridgedPolicy As PolicyHolder

        ' Make a copy of the bridged policyholder information
        savedBridgedPolicy = BridgedPolicyHolder.Clone()

        ' Prepare the copy for saving
        PrepareBridgedPolicyHolderForSave(savedBridgedPolicy)

        ' Save it!
        Dim pho As New ObjectSqlDbPersistence(savedBridgedPolicy, SystemConfig)
        ' SaveObject must give savedBridgedPolicy a new RecordID in place of the -1 set during
        ' preparation, because every conversion below uses it as the target.
        pho.SaveObject()


        ' Convert bridged certificates to core
        LienholderSqlDbPersistence.ConvertBridgedCertificatesToLive(SystemConfig, BridgedPolicyHolder.RecordID, savedBridgedPolicy.RecordID)

        ' Convert bridged agency fee to core.
        AgencyFeeSqlDbPersistence.ConvertBridgedFeeToLive(SystemConfig, BridgedPolicyHolder.RecordID, savedBridgedPolicy.RecordID)

        ' Convert the bridged notes to core
        BridgedNoteSqlDbPersistence.ConvertBridgedNotesToLive(SystemConfig, BridgedPolicyHolder.RecordID, savedBridgedPolicy.RecordID)

        ' Delete the bridge, finally.
        PolicyHolderSqlDbPersistence.DeleteBridge(SystemConfig, BridgedPolicyHolder.RecordID)

        ' Generate note
        GenerateNoteForBridge(savedBridgedPolicy, actionAgent, SystemConfig)

        Return savedBridgedPolicy
    End Function

    ''' <summary>
    ''' Merges a bridge into an existing policyholder. CurrentPolicyHolder is changed in place,
    ''' keeps its own RecordID and is returned. Bridged violations are converted here, as well as
    ''' certificates, fees and notes.
    ''' </summary>
    Public Function UploadAndOverwriteFromBridge(ByVal BridgedPolicyHolder As PolicyHolder, ByVal CurrentPolicyHolder As PolicyHolder, ByVal actionAgent As Agent, ByVal SystemConfig As IPSystem) As PolicyHolder
        ' The clone is taken before the overwrite so the change note can compare the old state
        ' with the new one.
        Dim savedCurrentPolicy As PolicyHolder

        ' Make a copy of the unmodified current information
        savedCurrentPolicy = CurrentPolicyHolder.Clone

        ' Overwrite value fields of the new policy into the old/current policy
        OverwriteFieldsFromBridge(BridgedPolicyHolder, CurrentPolicyHolder)

        ' Save the current policy with new overwritten info
        Dim pho As New ObjectSqlDbPersistence(CurrentPolicyHolder, SystemConfig)
        ' The save runs before the conversions and the bridge delete, so if it throws, the bridge
        ' is left untouched.
        pho.SaveObject()

        ' Convert bridged certificates to core
        LienholderSqlDbPersistence.ConvertBridgedCertificatesToLive(SystemConfig, BridgedPolicyHolder.RecordID, CurrentPolicyHolder.RecordID)

        ' Convert bridged fee to core
        AgencyFeeSqlDbPersistence.ConvertBridgedFeeToLive(SystemConfig, BridgedPolicyHolder.RecordID, CurrentPolicyHolder.RecordID)

        ' Convert bridged violations to core
        ViolationSqlDbPersistence.ConvertBridgedViolationToLive(SystemConfig, BridgedPolicyHolder.RecordID, CurrentPolicyHolder.RecordID)

        ' Convert the bridged notes to core
        BridgedNoteSqlDbPersistence.ConvertBridgedNotesToLive(SystemConfig, BridgedPolicyHolder.RecordID, CurrentPolicyHolder.RecordID)

        ' Delete the current bridge.
        PolicyHolderSqlDbPersistence.DeleteBridge(SystemConfig, BridgedPolicyHolder.RecordID)

        ' Log the change in the activity log.
        PolicyUtilities.CreatePolicyChangeNote(savedCurrentPolicy, CurrentPolicyHolder, actionAgent, "Policy bridged, matched, and overwritten.", SystemConfig)

        ' Generate note
        GenerateNoteForBridge(CurrentPolicyHolder, actionAgent, SystemConfig)

        Return CurrentPolicyHolder
    End Function

    ''' <summary>
    ''' Generates a note that a policy has been bridged.
    ''' </summary>
    Private Sub GenerateNoteForBridge(ByVal ph As PolicyHolder, ByVal actionAgent As Agent, ByVal SystemConfig As IPSystem)
        Dim comp As Company = CompanySqlDbPersistence.Load(SystemConfig, ph.CompanyLinkID)
        Dim n As Note = New Note()
        n.PolicyLinkID = ph.RecordID
        n.AgentLinkID = actionAgent.RecordID
        n.CompanyLinkID = comp.RecordID
        ' Status matching ignores case, and a Nothing QuoteStatus throws. A status not listed
        ' leaves Text as a new Note has it, and the note is still saved.
        Select Case ph.Policy.QuoteStatus.ToUpper()
            Case "ACTIVE", "NEW BUSINESS", "NEW BUSINE"
                ' The premium falls back to 0 when InitialPremium does not convert. {2:C} uses the
                ' current culture, e.g. 1234.5 shows as $1,234.50 under en-US.
                n.Text = String.Format("{0} bridged New Policy through {1} with a total premium of {2:C}.", actionAgent.Name, comp.coName, DataConvert.ToDouble(ph.Policy.InitialPremium, 0))
            Case "RENEWAL"
                n.Text = String.Format("{0} bridged Renewal Policy through {1} with a total premium of {2:C}.", actionAgent.Name, comp.coName, DataConvert.ToDouble(ph.Policy.InitialPremium, 0))
            Case "QUOTE"
                n.Text = String.Format("{0} bridged Quote for {1}. Please follow-up.", actionAgent.Name, ph.PolicyType)
                ' Only quotes and prospects are flagged for follow-up.
                n.IsQuoteFollowUp = True
            Case "PROSPECT"
                n.Text = String.Format("{0} bridged Prospect for {1}. Please follow-up.", actionAgent.Name, ph.PolicyType)
                n.IsQuoteFollowUp = True
            Case "EXPIRED"
                n.Text = actionAgent.Name & " bridged Expired Policy"
            Case "REWRITE"
                n.Text = actionAgent.Name & " bridged Rewritten Policy"
            Case "REINSTATE"
                n.Text = actionAgent.Name & " bridged Reinstated Policy"
            Case "CANCELLED"
                n.Text = actionAgent.Name & " bridged Cancelled Policy"
        End Select
        NoteSqlDbPersistence.Save(SystemConfig, n)
    End Sub

    ''' <summary>
    ''' Overwrites a given PolicyHolder with INFORMATION from a given bridge.
    ''' </summary>
    ''' <param name="BridgedPH">The source bridged PolicyHolder object of the overwrite.</param>
    ''' <param name="CurrentPH">The destination core PolicyHolder object of the overwrite.</param>
    Private Function OverwriteFieldsFromBridge(ByVal BridgedPH As PolicyHolder, ByVal CurrentPH As PolicyHolder) As PolicyHolder

        ' General field overwrite
        OverwriteGeneralFieldsFromBridge(BridgedPH, CurrentPH)

        ' AU specific field overwrite
        Select Case BridgedPH.Policy.GetType().Name
            ' Dispatch compares the type Name only, so only a policy whose runtime type is named
            ' exactly AUPolicy gets the AU fields. A subclass or any other policy type gets the
            ' general fields only.
            Case GetType(AUPolicy).Name
                OverwriteAUPolicyFieldsFromBridge(CType(BridgedPH.Policy, AUPolicy), CurrentPH.Policy)
        End Select

        Return CurrentPH
    End Function

    ''' <summary>
    ''' Overwrite MORE GENERAL, OUTSIDE of the policy object fields.
    ''' </summary>
    ''' <param name="BridgePH">The source bridged PolicyHolder object of the overwrite.</param>
    ''' <param name="CurrentPH">The destination core PolicyHolder object of the overwrite.</param>
    Private Sub OverwriteGeneralFieldsFromBridge(ByVal BridgePH As PolicyHolder, ByRef CurrentPH As PolicyHolder)
        ' Overwrite any fields in CurrentPH with values from BridgePH.
        CurrentPH.AgencyFee = BridgePH.AgencyFee
        ' Fee and payment amounts are copied as they are, zero included. IDs replace the current
        ' ones only when above zero and strings only when not empty. DateAccessed keeps the later
        ' date, and DateModified is always set to now.
        CurrentPH.AgentLinkID = UseValueIfGreaterThanZero(BridgePH.AgentLinkID, CurrentPH.AgentLinkID)
        CurrentPH.ApplicantName = UseValueIfHasLength(BridgePH.ApplicantName, CurrentPH.ApplicantName)
        CurrentPH.CompanyLinkID = UseValueIfGreaterThanZero(BridgePH.CompanyLinkID, CurrentPH.CompanyLinkID)
        CurrentPH.Coverage = UseValueIfHasLength(BridgePH.Coverage, CurrentPH.Coverage)
        CurrentPH.PolicyNumber = UseValueIfHasLength(BridgePH.PolicyNumber, CurrentPH.PolicyNumber)
        CurrentPH.ReferralSource = UseValueIfHasLength(BridgePH.ReferralSource, CurrentPH.ReferralSource)
        CurrentPH.DateAccessed = UseNewestValue(BridgePH.DateAccessed, CurrentPH.DateAccessed)
        CurrentPH.DateModified = IPTime.Now()
        CurrentPH.DownPayment = BridgePH.DownPayment
        CurrentPH.MonthlyPayment = BridgePH.MonthlyPayment
    End Sub

    ''' <summary>
    ''' Overwrite the AU Policy object information.
    ''' </summary>
    Private Sub OverwriteAUPolicyFieldsFromBridge(ByVal BridgePol As AUPolicy, ByRef CurrentPol As AUPolicy)
        ' Overwrite the AUPolicy object by substitution.
        CurrentPol.QuoteStatus = BridgePol.QuoteStatus
        ' Unlike the insured fields below, these policy fields are copied unconditionally, so
        ' blank or zero bridge values replace the current ones.
        CurrentPol.EffectiveDate = BridgePol.EffectiveDate
        CurrentPol.ExpirationDate = BridgePol.ExpirationDate
        CurrentPol.InitialPremium = BridgePol.InitialPremium
        CurrentPol.LiabBILimits = BridgePol.LiabBILimits
        CurrentPol.LiabPDLimits = BridgePol.LiabPDLimits
        CurrentPol.MedPayLimit = BridgePol.MedPayLimit
        CurrentPol.NonOwner = BridgePol.NonOwner
        CurrentPol.PIPLimit = BridgePol.PIPLimit
        CurrentPol.Term = BridgePol.Term
        CurrentPol.TermDuration = BridgePol.TermDuration
        CurrentPol.UninsBILimits = BridgePol.UninsBILimits
        CurrentPol.UninsPDLimits = BridgePol.UninsPDLimits
        CurrentPol.UseLiabBILimits = BridgePol.UseLiabBILimits
        CurrentPol.UseLiabPDLimits = BridgePol.UseLiabPDLimits
        CurrentPol.UseMedPayLimit = BridgePol.UseMedPayLimit
        CurrentPol.UsePIPLimit = BridgePol.UsePIPLimit
        CurrentPol.UseUninsBILimits = BridgePol.UseUninsBILimits
        CurrentPol.UseUninsPDLimits = BridgePol.UseUninsPDLimits

        ' Delete old AUDrivers
        CurrentPol.Drivers.Clear()

        ' Add in all of the drivers from the bridge.
        For Each drv As AUDriver In BridgePol.Drivers
            ' drv is a Bridged driver with issues.
            ' We save a clone of it into the Current/Core policy.
            Dim clone As AUDriver = drv.Clone()

            ' reset ID
            clone.RecordID = CurrentPol.RecordID

            ' reparent the clone to the core policy.
            clone.PolicyLinkID = CurrentPol.RecordID

            ' Do the Violations too
            For Each viol As Violation In clone.Violations
                ' The driver list was cleared above, so drivers and their violations come only
                ' from the bridge, all pointed at the current policy.
                viol.PolicyLinkID = CurrentPol.RecordID
            Next

            ' add the now managed driver to the list.
            CurrentPol.Drivers.Add(clone)
        Next

        ' Delete old AUCars
        CurrentPol.Cars.Clear()

        ' Add in all of the cars from the bridge
        For Each car As AUCar In BridgePol.Cars
            ' car is a Bridged car.
            Dim clone = car.Clone()
            ' reparent the AUCar clone to the core policy
            clone.PolicyLinkID = CurrentPol.RecordID
            ' reset the bridged ID.
            clone.RecordID = CurrentPol.RecordID
            ' Add the now managed car to the list.
            CurrentPol.Cars.Add(clone)
        Next

        ' Overwrite info from the insured perspective.
        CurrentPol.Insured.Address1 = UseValueIfHasLength(BridgePol.Insured.Address1, CurrentPol.Insured.Address1)
        ' Insured text fields are replaced only when the bridge string is not empty, so an empty
        ' bridge value never clears a current one.
        CurrentPol.Insured.Address2 = UseValueIfHasLength(BridgePol.Insured.Address2, CurrentPol.Insured.Address2)
        ' A bridge value that does not parse as a Guid, or parses to Guid.Empty, keeps the current
        ' AgencyBuzzID.
        CurrentPol.Insured.AgencyBuzzID = UseValueIfGuidIsValidAndNotEmpty(BridgePol.Insured.AgencyBuzzID, CurrentPol.Insured.AgencyBuzzID)
        CurrentPol.Insured.BusinessName = UseValueIfHasLength(BridgePol.Insured.BusinessName, CurrentPol.Insured.BusinessName)
        CurrentPol.Insured.CellPhone = UseValueIfHasLength(BridgePol.Insured.CellPhone, CurrentPol.Insured.CellPhone)
        CurrentPol.Insured.City = UseValueIfHasLength(BridgePol.Insured.City, CurrentPol.Insured.City)
        ' A bridged DOB of 1900-01-01 keeps the current DOB. Any other date, DateTime.MinValue
        ' included, replaces it.
        CurrentPol.Insured.DOB = If(BridgePol.Insured.DOB <> New Date(1900, 1, 1), BridgePol.Insured.DOB, CurrentPol.Insured.DOB)
        CurrentPol.Insured.DrvLicenseNumber = UseValueIfHasLength(BridgePol.Insured.DrvLicenseNumber, CurrentPol.Insured.DrvLicenseNumber)
        CurrentPol.Insured.EmailAddress = UseValueIfHasLength(BridgePol.Insured.EmailAddress, CurrentPol.Insured.EmailAddress)
        CurrentPol.Insured.FaxNumber = UseValueIfHasLength(BridgePol.Insured.FaxNumber, CurrentPol.Insured.FaxNumber)
        CurrentPol.Insured.FirstName = UseValueIfHasLength(BridgePol.Insured.FirstName, CurrentPol.Insured.FirstName)
        CurrentPol.Insured.LastName = UseValueIfHasLength(BridgePol.Insured.LastName, CurrentPol.Insured.LastName)
        CurrentPol.Insured.LicensePeriod = UseValueIfHasLength(BridgePol.Insured.LicensePeriod, CurrentPol.Insured.LicensePeriod)
        CurrentPol.Insured.Marital = UseValueIfHasLength(BridgePol.Insured.Marital, CurrentPol.Insured.Marital)
        CurrentPol.Insured.Phone = UseValueIfHasLength(BridgePol.Insured.Phone, CurrentPol.Insured.Phone)
        CurrentPol.Insured.Sex = UseValueIfHasLength(BridgePol.Insured.Sex, CurrentPol.Insured.Sex)
        CurrentPol.Insured.SSN = UseValueIfHasLength(BridgePol.Insured.SSN, CurrentPol.Insured.SSN)
        CurrentPol.Insured.State = UseValueIfHasLength(BridgePol.Insured.State, CurrentPol.Insured.State)
        CurrentPol.Insured.StateLicensed = UseValueIfHasLength(BridgePol.Insured.StateLicensed, CurrentPol.Insured.StateLicensed)
        CurrentPol.Insured.WorkPhone = UseValueIfHasLength(BridgePol.Insured.WorkPhone, CurrentPol.Insured.WorkPhone)
        CurrentPol.Insured.ZipCode = UseValueIfHasLength(BridgePol.Insured.ZipCode, CurrentPol.Insured.ZipCode)

    End Sub

    ''' <summary>
    ''' Returns the Value if it is greater than zero; otherwise, it returns the default value.
    ''' </summary>
    ''' <param name="value">The value to test.</param>
    ''' <param name="default">The default value if Value does not qualify.</param>
    ''' <returns>An integer value.</returns>
    ''' <remarks>Does NOT accept negative numbers.  A "greater than ZERO" value is REQUIRED.</remarks>
    Private Function UseValueIfGreaterThanZero(ByVal value As Integer, ByVal [default] As Integer) As Integer
        ' With default 17, a value of 0 or -3 returns 17 and a value of 5 returns 5.
        Return If(value > 0, value, [default])
    End Function

    ''' <summary>
    ''' Returns the Value if the length of the value is GREATER than zero; otherwise, it returns the default value.
    ''' </summary>
    ''' <param name="value">The value to test</param>
    ''' <param name="default">The default value if Value does not qualify.</param>
    ''' <returns>A string value.</returns>
    ''' <remarks>Does NOT accept a length of zero.</remarks>
    Private Function UseValueIfHasLength(ByVal value As String, ByVal [default] As String) As String
        ' value must not be Nothing, or .Length throws. A whitespace-only string has length and
        ' still replaces the default.
        Return If(value.Length > 0, value, [default])
    End Function

    ''' <summary>
    ''' Returns the Value if it is valid AND NOT Guid.Empty; otherwise it returns the default value.
    ''' </summary>
    ''' <param name="value">The value to test</param>
    ''' <param name="default">The default value if Value does not qualify.</param>
    ''' <returns>The validated value if valid and not Guid.Empty, the default value if "value paramter" is not valid..</returns>
    Private Function UseValueIfGuidIsValidAndNotEmpty(ByVal value As String, ByVal [default] As String) As String
        Try
            ' Any exception from parsing, a Nothing value included, returns the default.
            Dim parsedGuid As New Guid(value)
            If parsedGuid = Guid.Empty Then
                Return [default]
            End If
            ' The original text is returned, not a normalized Guid string, so braces or letter
            ' case in the bridge value are kept.
            Return value
        Catch ex As Exception
            Return [default]
        End Try
    End Function

    ''' <summary>
    ''' Returns the NEWEST value
    ''' </summary>
    Private Function UseNewestValue(ByVal value1 As DateTime, ByVal value2 As DateTime) As DateTime
        ' On equal dates value2, the current one, is kept.
        Return If(value1 > value2, value1, value2)
    End Function

    ''' <summary>
    ''' This value prepares our newly created PolicyHolder object for SAVING.
    ''' It resets any information that needs resetting. The type of prepairation is DIFFERENT for each PolicyHolder object. 
    ''' 
    ''' This is kept internal so that any development needing to convert bridge policies/policyholders will be kept HERE.
    ''' </summary>
    ''' <param name="ph">The PolicyHolder object to be prepared.</param>
    ''' <remarks>
    ''' Returns VOID.
    ''' </remarks>
    Private Sub PrepareBridgedPolicyHolderForSave(ByRef ph As PolicyHolder)
        ' Set the Saving policy bridge flag to false.
        Select Case ph.Policy.GetType().Name
            ' Only these three policy types have isBridged cleared. Any other type is saved with
            ' its flag unchanged but still gets its IDs reset.
            Case GetType(AUPolicy).Name
                ph.Policy.isBridged = False
            Case GetType(MotorcyclePolicy).Name
                ph.Policy.isBridged = False
            Case GetType(HOPolicy).Name
                ph.Policy.isBridged = False
        End Select
        ' Reset the LINK IDs.  Required.
        ResetPolicyLinkIds(ph)
    End Sub

    ''' <summary>
    ''' Resets the Policy LinkIDs to punctuate the ID relationship.
    ''' This is REALLY important in the save functionality. The Link IDs have to point to the SAVED policyholder right now.
    ''' </summary>
    ''' <param name="ph">The POLICYHOLDER object to fix with recordID's.</param>
    ''' <remarks>Returns VOID.</remarks>
    Private Sub ResetPolicyLinkIds(ByRef ph As PolicyHolder)
        ' The bridge's own IDs are overwritten with -1 so the saved copy carries none of them. The
        ' new keys come from the save.
        Dim _rid As Integer = -1

        ph.RecordID = _rid
        ph.Policy.RecordID = _rid

        ' Child IDs are reset only for AUPolicy. Drivers or cars of other policy types keep the
        ' IDs they had.
        Select Case ph.Policy.GetType().Name
            Case GetType(AUPolicy).Name

                Dim p As AUPolicy = CType(ph.Policy, AUPolicy)

                ' reset subordinate object ids.
                For Each drv As AUDriver In p.Drivers
                    drv.PolicyLinkID = _rid
                    drv.RecordID = _rid

                    For Each viol As Violation In drv.Violations
                        ' Violations only get PolicyLinkID reset. Their RecordID is left as is.
                        viol.PolicyLinkID = _rid
                    Next
                Next

                For Each car As AUCar In p.Cars
                    car.PolicyLinkID = _rid
                    car.RecordID = _rid
                Next
        End Select
    End Sub

End Module
