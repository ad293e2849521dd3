' Compares the policy being edited with the copy held as the original and turns each difference
' into an Endorsement change request, which it appends to the form's Endorsements list.
' GenerateEndorsements is the entry point: it starts a new list and calls the helpers that fit the
' policy's runtime type. For auto-type policies it calls the driver and vehicle helpers once for
' each index of the edited policy. Each helper reads PolicyHolder and OrigPolicyHolder, pairs
' items by list position, and writes the new and original values as padded text blocks with
' PremiumChange left at zero. InitializeForm rebinds the form and clears FormLoading last, and
' CreatePolicyChangeNote turns PolicyHolder.GetChanges into a saved note.
Imports PRISATRO.Utilities
Imports INS = PRISATRO.Insurance.AU.Business

Partial Public Class frmEditPolicy
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds at most one coverage endorsement, and only when at least one of the nine compared
    ''' policy-level fields differs. Driver and vehicle fields are handled by the per-index helpers
    ''' instead.
    ''' </summary>
    Public Sub CreateEndorsement_AutoPolicyCoverage()
        ' Both casts throw InvalidCastException unless each Policy object can be converted to
        ' AUPolicy. GenerateEndorsements calls this only for the auto, motorcycle and SU policy
        ' type names.
        Dim newPolicy As AUPolicy = CType(Me.PolicyHolder.Policy, AUPolicy)
        Dim origPolicy As AUPolicy = CType(OrigPolicyHolder.Policy, AUPolicy)

        ' OrElse stops at the first difference. A change to any single limit or to the non-owner
        ' flag is enough to produce the endorsement.
        If newPolicy.NonOwner <> origPolicy.NonOwner OrElse
            newPolicy.LiabBILimits <> origPolicy.LiabBILimits OrElse
            newPolicy.LiabPDLimits <> origPolicy.LiabPDLimits OrElse
            newPolicy.MedPayLimit <> origPolicy.MedPayLimit OrElse
            newPolicy.PIPLimit <> origPolicy.PIPLimit OrElse
            newPolicy.UninsBILimits <> origPolicy.UninsBILimits OrElse
            newPolicy.UninsPDLimits <> origPolicy.UninsPDLimits OrElse
            newPolicy.UnderinsBILimits <> origPolicy.UnderinsBILimits OrElse
            newPolicy.UnderinsPDLimits <> origPolicy.UnderinsPDLimits Then

            ' The text shows the updated block first, then two blank lines, then the original
            ' block, so a reader can compare the two. Each label is padded to 20 characters and
            ' the dash rule is 62 characters.
            Dim coverageEndorsement As New Endorsement
            With coverageEndorsement
                .Type = "CHANGE REQUEST - MODIFY COVERAGE"
                .PremiumChange = 0
                ' PadRight(20) only pads labels shorter than 20 characters. "UNINSURED BI LIMITS"
                ' has 19 characters and gains one space, while "UNDERINSURED BI LIMITS " has 23
                ' characters and stays as it is, so its value follows straight after the trailing
                ' space.
                .Text = "UPDATED INFO" & vbCrLf &
                    "".PadRight(62, "-"c) & vbCrLf &
                    "NON-OWNER POLICY".PadRight(20) & PRISATROConstants.BoolToYesNo(newPolicy.NonOwner) & vbCrLf &
                    "LIAB BI LIMITS".PadRight(20) & newPolicy.LiabBILimits & vbCrLf &
                    "LIAB PD LIMITS".PadRight(20) & newPolicy.LiabPDLimits & vbCrLf &
                    "MEDICAL PAYMENTS".PadRight(20) & newPolicy.MedPayLimit & vbCrLf &
                    "PIP LIMIT".PadRight(20) & newPolicy.PIPLimit & vbCrLf &
                    "UNINSURED BI LIMITS".PadRight(20) & newPolicy.UninsBILimits & vbCrLf &
                    "UNINSURED PD LIMITS".PadRight(20) & newPolicy.UninsPDLimits & vbCrLf &
                    "UNDERINSURED BI LIMITS ".PadRight(20) & newPolicy.UnderinsBILimits & vbCrLf &
                    "UNDERINSURED PD LIMITS ".PadRight(20) & newPolicy.UnderinsPDLimits & vbCrLf & vbCrLf & vbCrLf &
                    "ORIGINAL INFO" & vbCrLf &
                    "".PadRight(62, "-"c) & vbCrLf &
                    "NON-OWNER POLICY".PadRight(20) & PRISATROConstants.BoolToYesNo(origPolicy.NonOwner) & vbCrLf &
                    "LIAB BI LIMITS".PadRight(20) & origPolicy.LiabBILimits & vbCrLf &
                    "LIAB PD LIMITS".PadRight(20) & origPolicy.LiabPDLimits & vbCrLf &
                    "MEDICAL PAYMENTS".PadRight(20) & origPolicy.MedPayLimit & vbCrLf &
                    "PIP LIMIT".PadRight(20) & origPolicy.PIPLimit & vbCrLf &
                    "UNINSURED BI LIMITS".PadRight(20) & origPolicy.UninsBILimits & vbCrLf &
                    "UNINSURED PD LIMITS".PadRight(20) & origPolicy.UninsPDLimits & vbCrLf &
                    "UNDERINSURED BI LIMITS ".PadRight(20) & origPolicy.UnderinsBILimits & vbCrLf &
                    "UNDERINSURED PD LIMITS ".PadRight(20) & origPolicy.UnderinsPDLimits
            End With
            ' The endorsement goes into the list that GenerateEndorsements has just reset, so
            ' repeated generation does not pile up copies.
            Me.Endorsements.Add(coverageEndorsement)
        End If
    End Sub

    ''' <summary>
    ''' Index i in the edited driver list is paired with index i in the original list. An index
    ''' below the original count is an existing driver that may be removed or modified, and a higher
    ''' index is an added driver. The caller passes every index of the edited list, so the edited
    ''' list must be at least as long as the original for the pairing to hold.
    ''' </summary>
    Public Sub CreateEndorsement_DriverInfo(index As Integer)
        Dim newPolicy As AUPolicy = CType(Me.PolicyHolder.Policy, AUPolicy)
        Dim origPolicy As AUPolicy = CType(OrigPolicyHolder.Policy, AUPolicy)

        ' Example: with two original drivers, indexes 0 and 1 are compared and index 2 goes to the
        ' add branch. Display numbers are index + 1, so index 0 is reported as "DRIVER 1".
        If index < origPolicy.NumOfDrivers Then
            Dim newDriver As AUDriver = newPolicy.Drivers(index)
            Dim origDriver As AUDriver = origPolicy.Drivers(index)

            ' A removed driver gets only a removal endorsement that lists its original values. Its
            ' field changes and violations are not reported.
            If newDriver.Deleted Then
                Dim removeEndorsement As New Endorsement
                removeEndorsement.Type = "CHANGE REQUEST - REMOVE DRIVER " & (index + 1)
                removeEndorsement.Text = "ORIGINAL DRIVER INFO" & Environment.NewLine &
                    "".PadRight(62, "-"c) & Environment.NewLine &
                    "FIRST NAME".PadRight(20) & origDriver.FirstName & Environment.NewLine &
                    "LAST NAME".PadRight(20) & origDriver.LastName & Environment.NewLine &
                    "SOCIAL SECURITY #".PadRight(20) & origDriver.SSN & Environment.NewLine &
                    "DATE OF BIRTH".PadRight(20) & origDriver.DOB & Environment.NewLine &
                    "AGE".PadRight(20) & origDriver.Age & Environment.NewLine &
                    "GENDER".PadRight(20) & origDriver.Sex & Environment.NewLine &
                    "MARITAL STATUS".PadRight(20) & origDriver.Marital & Environment.NewLine &
                    "REL. TO INSURED".PadRight(20) & origDriver.Relation & Environment.NewLine &
                    "DRIVER LICENSE #".PadRight(20) & origDriver.DrvLicenseNumber & Environment.NewLine &
                    "STATE LICENSED".PadRight(20) & origDriver.StateLicensed & Environment.NewLine &
                    "YEARS LICENSED".PadRight(20) & origDriver.LicensePeriod & Environment.NewLine &
                    "EXCLUDED".PadRight(20) & PRISATROConstants.BoolToYesNo(origDriver.Excluded) & Environment.NewLine &
                    "SR-22".PadRight(20) & PRISATROConstants.BoolToYesNo(origDriver.SR22) & Environment.NewLine &
                    "SR-22 DATE".PadRight(20) & origDriver.SR22Date & Environment.NewLine &
                    "SR-22 STATE".PadRight(20) & origDriver.SR22State & Environment.NewLine &
                    "SR-22 CASE #".PadRight(20) & origDriver.SR22CaseNumber & Environment.NewLine &
                    "SR-22 REASON".PadRight(20) & origDriver.SR22Reason & Environment.NewLine &
                    "Cell Phone".PadRight(20) & origDriver.CellPhone
                removeEndorsement.PremiumChange = 0
                Me.Endorsements.Add(removeEndorsement)
            Else
                ' modifyEndorsement is created only when a field differs. violationEndorsement is
                ' always created but is kept only if some violation text was written.
                Dim violationEndorsement, modifyEndorsement As Endorsement

                ' All 18 fields shown in the endorsement text are compared here, so any field
                ' added to the text should also be added to this condition, or changes to it alone
                ' will go unreported.
                If newDriver.FirstName <> origDriver.FirstName OrElse
                    newDriver.LastName <> origDriver.LastName OrElse
                    newDriver.SSN <> origDriver.SSN OrElse
                    newDriver.DOB <> origDriver.DOB OrElse
                    newDriver.Age <> origDriver.Age OrElse
                    newDriver.Sex <> origDriver.Sex OrElse
                    newDriver.Marital <> origDriver.Marital OrElse
                    newDriver.Relation <> origDriver.Relation OrElse
                    newDriver.DrvLicenseNumber <> origDriver.DrvLicenseNumber OrElse
                    newDriver.StateLicensed <> origDriver.StateLicensed OrElse
                    newDriver.LicensePeriod <> origDriver.LicensePeriod OrElse
                    newDriver.Excluded <> origDriver.Excluded OrElse
                    newDriver.SR22 <> origDriver.SR22 OrElse
                    newDriver.SR22Date <> origDriver.SR22Date OrElse
                    newDriver.SR22State <> origDriver.SR22State OrElse
                    newDriver.SR22CaseNumber <> origDriver.SR22CaseNumber OrElse
                    newDriver.SR22Reason <> origDriver.SR22Reason OrElse
                    newDriver.CellPhone <> origDriver.CellPhone Then

                    ' Same layout as the coverage endorsement: updated block, two blank lines,
                    ' then the original block.
                    modifyEndorsement = New Endorsement
                    modifyEndorsement.Type = "CHANGE REQUEST - MODIFY DRIVER " & (index + 1)
                    modifyEndorsement.Text = "UPDATED DRIVER INFO" & Environment.NewLine &
                        "".PadRight(62, "-"c) & Environment.NewLine &
                        "FIRST NAME".PadRight(20) & newDriver.FirstName & Environment.NewLine &
                        "LAST NAME".PadRight(20) & newDriver.LastName & Environment.NewLine &
                        "SOCIAL SECURITY #".PadRight(20) & newDriver.SSN & Environment.NewLine &
                        "DATE OF BIRTH".PadRight(20) & newDriver.DOB & Environment.NewLine &
                        "AGE".PadRight(20) & newDriver.Age & Environment.NewLine &
                        "GENDER".PadRight(20) & newDriver.Sex & Environment.NewLine &
                        "MARITAL STATUS".PadRight(20) & newDriver.Marital & Environment.NewLine &
                        "REL. TO INSURED".PadRight(20) & newDriver.Relation & Environment.NewLine &
                        "DRIVER LICENSE #".PadRight(20) & newDriver.DrvLicenseNumber & Environment.NewLine &
                        "STATE LICENSED".PadRight(20) & newDriver.StateLicensed & Environment.NewLine &
                        "YEARS LICENSED".PadRight(20) & newDriver.LicensePeriod & Environment.NewLine &
                        "EXCLUDED".PadRight(20) & PRISATROConstants.BoolToYesNo(newDriver.Excluded) & Environment.NewLine &
                        "SR-22".PadRight(20) & PRISATROConstants.BoolToYesNo(newDriver.SR22) & Environment.NewLine &
                        "SR-22 DATE".PadRight(20) & newDriver.SR22Date & Environment.NewLine &
                        "SR-22 STATE".PadRight(20) & newDriver.SR22State & Environment.NewLine &
                        "SR-22 CASE #".PadRight(20) & newDriver.SR22CaseNumber & Environment.NewLine &
                        "SR-22 REASON".PadRight(20) & newDriver.SR22Reason & Environment.NewLine &
                        "Cell Phone".PadRight(20) & newDriver.CellPhone & Environment.NewLine &
                        Environment.NewLine & Environment.NewLine &
                        "ORIGINAL DRIVER INFO" & Environment.NewLine &
                        "".PadRight(62, "-"c) & Environment.NewLine &
                        "FIRST NAME".PadRight(20) & origDriver.FirstName & Environment.NewLine &
                        "LAST NAME".PadRight(20) & origDriver.LastName & Environment.NewLine &
                        "SOCIAL SECURITY #".PadRight(20) & origDriver.SSN & Environment.NewLine &
                        "DATE OF BIRTH".PadRight(20) & origDriver.DOB & Environment.NewLine &
                        "AGE".PadRight(20) & origDriver.Age & Environment.NewLine &
                        "GENDER".PadRight(20) & origDriver.Sex & Environment.NewLine &
                        "MARITAL STATUS".PadRight(20) & origDriver.Marital & Environment.NewLine &
                        "REL. TO INSURED".PadRight(20) & origDriver.Relation & Environment.NewLine &
                        "DRIVER LICENSE #".PadRight(20) & origDriver.DrvLicenseNumber & Environment.NewLine &
                        "STATE LICENSED".PadRight(20) & origDriver.StateLicensed & Environment.NewLine &
                        "YEARS LICENSED".PadRight(20) & origDriver.LicensePeriod & Environment.NewLine &
                        "EXCLUDED".PadRight(20) & PRISATROConstants.BoolToYesNo(origDriver.Excluded) & Environment.NewLine &
                        "SR-22".PadRight(20) & PRISATROConstants.BoolToYesNo(origDriver.SR22) & Environment.NewLine &
                        "SR-22 DATE".PadRight(20) & origDriver.SR22Date & Environment.NewLine &
                        "SR-22 STATE".PadRight(20) & origDriver.SR22State & Environment.NewLine &
                        "SR-22 CASE #".PadRight(20) & origDriver.SR22CaseNumber & Environment.NewLine &
                        "SR-22 REASON".PadRight(20) & origDriver.SR22Reason & Environment.NewLine &
                        "Cell Phone".PadRight(20) & origDriver.CellPhone
                    modifyEndorsement.PremiumChange = 0
                    Me.Endorsements.Add(modifyEndorsement)
                End If

                ' A single endorsement collects every removed and added violation for this driver.
                ' It runs whether or not the driver's own fields changed.
                violationEndorsement = New Endorsement
                violationEndorsement.Type = "CHANGE REQUEST - MODIFY DRIVER " & (index + 1) & " VIOLATIONS"
                ' Walks the edited violation list and pairs it by position with the original list,
                ' just as drivers are paired. Indexes below the original count are existing
                ' violations, and the rest are additions.
                For violationIndex As Integer = 0 To newDriver.Violations.Count - 1
                    ' For existing violations only deletions are reported. An edit to the date,
                    ' name, attributes or notes of a kept violation produces no text.
                    If violationIndex < origDriver.Violations.Count Then
                        If newDriver.Violations(violationIndex).Deleted Then
                            ' Entries are separated by four newlines, but only after the first
                            ' entry. IsNullOrEmpty covers a Text that has not been set yet.
                            If Not String.IsNullOrEmpty(violationEndorsement.Text) Then
                                violationEndorsement.Text &= Environment.NewLine & Environment.NewLine & Environment.NewLine & Environment.NewLine
                            End If
                            ' The removed violation's details are read from the edited list's
                            ' entry, which still holds its values while it is flagged as deleted.
                            violationEndorsement.Text &= "REMOVED VIOLATION" & Environment.NewLine & Environment.NewLine &
                                "ORIGINAL VIOLATION INFO" & Environment.NewLine &
                                "".PadRight(62, "-"c) & Environment.NewLine &
                                "VIOLATION DATE".PadRight(20) & newDriver.Violations(violationIndex).ViolationDate & Environment.NewLine &
                                "NAME".PadRight(20) & newDriver.Violations(violationIndex).Name & Environment.NewLine &
                                "ATTRIBUTE 1".PadRight(20) & newDriver.Violations(violationIndex).Attribute1 & Environment.NewLine &
                                "ATTRIBUTE 2".PadRight(20) & newDriver.Violations(violationIndex).Attribute2 & Environment.NewLine &
                                "NOTES".PadRight(20) & newDriver.Violations(violationIndex).Notes
                        End If
                    Else
                        ' A violation that was added and then deleted in the same edit never
                        ' existed on the original, so it is skipped.
                        If newDriver.Violations(violationIndex).Deleted Then Continue For

                        If Not String.IsNullOrEmpty(violationEndorsement.Text) Then
                            violationEndorsement.Text &= Environment.NewLine & Environment.NewLine & Environment.NewLine & Environment.NewLine
                        End If
                        violationEndorsement.Text &= "ADDED VIOLATION" & Environment.NewLine & Environment.NewLine &
                            "VIOLATION INFO" & Environment.NewLine &
                            "".PadRight(62, "-"c) & Environment.NewLine &
                            "VIOLATION DATE".PadRight(20) & newDriver.Violations(violationIndex).ViolationDate & Environment.NewLine &
                            "NAME".PadRight(20) & newDriver.Violations(violationIndex).Name & Environment.NewLine &
                            "ATTRIBUTE 1".PadRight(20) & newDriver.Violations(violationIndex).Attribute1 & Environment.NewLine &
                            "ATTRIBUTE 2".PadRight(20) & newDriver.Violations(violationIndex).Attribute2 & Environment.NewLine &
                            "NOTES".PadRight(20) & newDriver.Violations(violationIndex).Notes
                    End If
                Next
                violationEndorsement.PremiumChange = 0
                ' Example: one removed and one added violation give "REMOVED VIOLATION…", four
                ' newlines, then "ADDED VIOLATION…". With no such changes the text stays empty and
                ' nothing is added.
                If Not String.IsNullOrEmpty(violationEndorsement.Text) Then Me.Endorsements.Add(violationEndorsement)
            End If
        Else
            ' Reached when index is at or past the original driver count, so it reads only the
            ' edited list.
            Dim addedDriver As AUDriver = newPolicy.Drivers(index)
            ' A driver added and then deleted before generation produces no endorsement.
            If addedDriver.Deleted Then Exit Sub

            Dim addEndorsement As New Endorsement
            ' Unlike remove and modify, the type carries no driver number.
            addEndorsement.Type = "CHANGE REQUEST - ADD DRIVER"
            addEndorsement.Text = "DRIVER INFO" & Environment.NewLine &
                "".PadRight(62, "-"c) & Environment.NewLine &
                "FIRST NAME".PadRight(20) & addedDriver.FirstName & Environment.NewLine &
                "LAST NAME".PadRight(20) & addedDriver.LastName & Environment.NewLine &
                "SOCIAL SECURITY #".PadRight(20) & addedDriver.SSN & Environment.NewLine &
                "DATE OF BIRTH".PadRight(20) & addedDriver.DOB & Environment.NewLine &
                "AGE".PadRight(20) & addedDriver.Age & Environment.NewLine &
                "GENDER".PadRight(20) & addedDriver.Sex & Environment.NewLine &
                "MARITAL STATUS".PadRight(20) & addedDriver.Marital & Environment.NewLine &
                "REL. TO INSURED".PadRight(20) & addedDriver.Relation & Environment.NewLine &
                "DRIVER LICENSE #".PadRight(20) & addedDriver.DrvLicenseNumber & Environment.NewLine &
                "STATE LICENSED".PadRight(20) & addedDriver.StateLicensed & Environment.NewLine &
                "YEARS LICENSED".PadRight(20) & addedDriver.LicensePeriod & Environment.NewLine &
                "EXCLUDED".PadRight(20) & PRISATROConstants.BoolToYesNo(addedDriver.Excluded) & Environment.NewLine &
                "SR-22".PadRight(20) & PRISATROConstants.BoolToYesNo(addedDriver.SR22) & Environment.NewLine &
                "SR-22 DATE".PadRight(20) & addedDriver.SR22Date & Environment.NewLine &
                "SR-22 STATE".PadRight(20) & addedDriver.SR22State & Environment.NewLine &
                "SR-22 CASE #".PadRight(20) & addedDriver.SR22CaseNumber & Environment.NewLine &
                "SR-22 REASON".PadRight(20) & addedDriver.SR22Reason & Environment.NewLine &
                "Cell Phone".PadRight(20) & addedDriver.CellPhone
            addEndorsement.PremiumChange = 0
            Me.Endorsements.Add(addEndorsement)
        End If
    End Sub

    ''' <summary>
    ''' Mirrors CreateEndorsement_DriverInfo for cars: pairs by index against NumOfCars and chooses
    ''' remove, modify or add. There is no sub-list like violations here.
    ''' </summary>
    Public Sub CreateEndorsement_VehicleInfo(index As Integer)
        Dim newPolicy As AUPolicy = CType(Me.PolicyHolder.Policy, AUPolicy)
        Dim origPolicy As AUPolicy = CType(OrigPolicyHolder.Policy, AUPolicy)

        ' Example: with one original car, index 0 is compared and index 1 becomes "ADD VEHICLE".
        If index < origPolicy.NumOfCars Then
            Dim newCar As AUCar = newPolicy.Cars(index)
            Dim origCar As AUCar = origPolicy.Cars(index)

            ' Removal is checked first. A deleted car with edited fields gets only the removal
            ' endorsement, which shows its original values.
            If newCar.Deleted Then
                Dim removeEndorsement As New Endorsement
                removeEndorsement.Type = "CHANGE REQUEST - REMOVE VEHICLE " & (index + 1)
                removeEndorsement.Text = "ORIGINAL VEHICLE INFO" & vbCrLf &
                    "".PadRight(62, "-"c) & vbCrLf &
                    "VIN".PadRight(20) & origCar.VIN & vbCrLf &
                    "YEAR".PadRight(20) & origCar.Year & vbCrLf &
                    "MAKE".PadRight(20) & origCar.Make & vbCrLf &
                    "MODEL".PadRight(20) & origCar.Model & vbCrLf &
                    "COMP DEDUCTIBLE".PadRight(20) & origCar.CompDed & vbCrLf &
                    "COLL DEDUCTIBLE".PadRight(20) & origCar.CollDed & vbCrLf &
                    "RENTAL LIMIT".PadRight(20) & origCar.RentalLimit & vbCrLf &
                    "TOWING LIMIT".PadRight(20) & origCar.TowingLimit & vbCrLf &
                    "CUSTOM EQUIPMENT".PadRight(20) & origCar.CustomEquipValue
                removeEndorsement.PremiumChange = 0
                Me.Endorsements.Add(removeEndorsement)
            ElseIf newCar.VIN <> origCar.VIN OrElse
                newCar.Year <> origCar.Year OrElse
                newCar.Make <> origCar.Make OrElse
                newCar.Model <> origCar.Model OrElse
                newCar.CompDed <> origCar.CompDed OrElse
                newCar.CollDed <> origCar.CollDed OrElse
                newCar.RentalLimit <> origCar.RentalLimit OrElse
                newCar.TowingLimit <> origCar.TowingLimit OrElse
                newCar.CustomEquipValue <> origCar.CustomEquipValue Then

                ' Reached only when the car is kept and at least one of the nine compared fields
                ' differs. An unchanged car produces nothing.
                Dim modifyEndorsement As New Endorsement
                modifyEndorsement.Type = "CHANGE REQUEST - MODIFY VEHICLE " & (index + 1)
                modifyEndorsement.Text = "UPDATED VEHICLE INFO" & vbCrLf &
                    "".PadRight(62, "-"c) & vbCrLf &
                    "VIN".PadRight(20) & newCar.VIN & vbCrLf &
                    "YEAR".PadRight(20) & newCar.Year & vbCrLf &
                    "MAKE".PadRight(20) & newCar.Make & vbCrLf &
                    "MODEL".PadRight(20) & newCar.Model & vbCrLf &
                    "COMP DEDUCTIBLE".PadRight(20) & newCar.CompDed & vbCrLf &
                    "COLL DEDUCTIBLE".PadRight(20) & newCar.CollDed & vbCrLf &
                    "RENTAL LIMIT".PadRight(20) & newCar.RentalLimit & vbCrLf &
                    "TOWING LIMIT".PadRight(20) & newCar.TowingLimit & vbCrLf &
                    "CUSTOM EQUIPMENT".PadRight(20) & newCar.CustomEquipValue & vbCrLf & vbCrLf & vbCrLf &
                    "ORIGINAL VEHICLE INFO" & vbCrLf &
                    "".PadRight(62, "-"c) & vbCrLf &
                    "VIN".PadRight(20) & origCar.VIN & vbCrLf &
                    "YEAR".PadRight(20) & origCar.Year & vbCrLf &
                    "MAKE".PadRight(20) & origCar.Make & vbCrLf &
                    "MODEL".PadRight(20) & origCar.Model & vbCrLf &
                    "COMP DEDUCTIBLE".PadRight(20) & origCar.CompDed & vbCrLf &
                    "COLL DEDUCTIBLE".PadRight(20) & origCar.CollDed & vbCrLf &
                    "RENTAL LIMIT".PadRight(20) & origCar.RentalLimit & vbCrLf &
                    "TOWING LIMIT".PadRight(20) & origCar.TowingLimit & vbCrLf &
                    "CUSTOM EQUIPMENT".PadRight(20) & origCar.CustomEquipValue
                modifyEndorsement.PremiumChange = 0
                Me.Endorsements.Add(modifyEndorsement)
            End If
        Else
            ' Indexes past the original car count are additions, read only from the edited policy.
            Dim addedCar As AUCar = newPolicy.Cars(index)
            ' A car added and then deleted in the same edit is skipped.
            If addedCar.Deleted Then Exit Sub

            Dim addEndorsement As New Endorsement
            addEndorsement.Type = "CHANGE REQUEST - ADD VEHICLE"
            addEndorsement.Text = "VEHICLE INFO" & vbCrLf &
                "".PadRight(62, "-"c) & vbCrLf &
                "VIN".PadRight(20) & addedCar.VIN & vbCrLf &
                "YEAR".PadRight(20) & addedCar.Year & vbCrLf &
                "MAKE".PadRight(20) & addedCar.Make & vbCrLf &
                "MODEL".PadRight(20) & addedCar.Model & vbCrLf &
                "COMP DEDUCTIBLE".PadRight(20) & addedCar.CompDed & vbCrLf &
                "COLL DEDUCTIBLE".PadRight(20) & addedCar.CollDed & vbCrLf &
                "RENTAL LIMIT".PadRight(20) & addedCar.RentalLimit & vbCrLf &
                "TOWING LIMIT".PadRight(20) & addedCar.TowingLimit & vbCrLf &
                "CUSTOM EQUIPMENT".PadRight(20) & addedCar.CustomEquipValue
            addEndorsement.PremiumChange = 0
            Me.Endorsements.Add(addEndorsement)
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds Endorsements from the differences between PolicyHolder and OrigPolicyHolder. The
    ''' list order follows the order of the helper calls in the chosen branch.
    ''' </summary>
    Public Sub GenerateEndorsements()
        ' New policies have no original to compare against, so no endorsements are generated for
        ' them.
        If IsNewPolicy Then Exit Sub
        ' On this path Endorsements is not reset, so whatever list was there before is left
        ' untouched.
        If PolicyHolder.Policy.QuoteStatus = "Expired" OrElse PolicyHolder.Policy.QuoteStatus = "Cancelled" Then
            MsgBox("Cannot add endorsements to expired or cancelled policies")
            Exit Sub
        End If

        ' Starting a new list on every call keeps repeated generation from duplicating
        ' endorsements.
        Endorsements = New List(Of Endorsement)

        ' Dispatch compares exact runtime type names, so a subclass with a different name matches
        ' no branch and produces no endorsements.
        Dim polType = PolicyHolder.Policy.GetType.Name
        If polType = GetType(AUPolicy).Name OrElse polType = GetType(MotorcyclePolicy).Name OrElse
            polType = GetType(SUPolicy).Name Then

            ' Create the endorsements
            CreateEndorsement_GeneralPolicyInfo()
            CreateEndorsement_AutoPolicyCoverage()
            ' The loop bound comes from the edited policy, so drivers added after the original
            ' count also reach the add branch of the helper.
            For i = 0 To CType(PolicyHolder.Policy, AUPolicy).NumOfDrivers - 1
                CreateEndorsement_DriverInfo(i)
            Next
            ' As with drivers, each vehicle index of the edited policy is passed, including
            ' appended cars.
            For i = 0 To CType(PolicyHolder.Policy, AUPolicy).NumOfCars - 1
                CreateEndorsement_VehicleInfo(i)
            Next

        ElseIf polType = GetType(COPolicy).Name Then

            ' Create the endorsements
            CreateEndorsement_GeneralPolicyInfo()
            ' Commercial property policies get business, property and liability endorsements in
            ' this order after the general info.
            CreateEndorsement_GeneralBusinessInfo()
            CreateEndorsement_CommercialPropertyCoverage()
            CreateEndorsement_CommercialPropertyDetails()
            CreateEndorsement_CommercialGeneralLiabilityCoverage()

        ElseIf polType = GetType(CGLPolicy).Name Then

            ' Create the endorsements 
            CreateEndorsement_GeneralPolicyInfo()
            CreateEndorsement_CommercialGeneralLiabilityCoverage()

        ElseIf polType = GetType(HEALTHPolicy).Name Then

            ' Create the endorsements 
            CreateEndorsement_GeneralPolicyInfo()

        ElseIf polType = GetType(HOPolicy).Name Then

            ' Create the endorsements 
            CreateEndorsement_HomeownerInfo()
            ' In the homeowner branch the homeowner info endorsement is generated before the
            ' general policy info, so it comes first in the list.
            CreateEndorsement_GeneralPolicyInfo()
            CreateEndorsement_HomeOwnerCoverage()

        ElseIf polType = GetType(LIFEPolicy).Name Then

            CreateEndorsement_GeneralPolicyInfo()

        ElseIf polType = GetType(MHPolicy).Name Then

            CreateEndorsement_GeneralPolicyInfo()
            CreateEndorsement_MobileHomeCoverage()
            CreateEndorsement_MobileHomeRatingInfo()

        ElseIf polType = GetType(InsPolicy).Name Then

            CreateEndorsement_GeneralPolicyInfo()

        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the form's bindings and control state from the current PolicyHolder. Clearing first
    ''' is needed because adding a second binding for the same property of a WinForms control throws
    ''' ArgumentException.
    ''' </summary>
    Private Sub InitializeForm()
        ' Clean out all bindings
        For Each cc As Control In MyBase.Controls
            ' Bindings are cleared on the controls returned by FindAllChildren for each top-level
            ' control.
            Dim coll As List(Of Control) = cc.FindAllChildren()
            For Each c As Control In coll
                c.DataBindings.Clear()
            Next
        Next

        ' Combo box lists are filled before the Bind calls, so bound values attach to populated
        ' lists.
        LoadGeneralComboBoxes()

        BindBasicInsuredData()
        BindPolicyTabData()
        BindAccountingTabData()
        BindAdditionalInfoTabData()

        ' Validation handlers are attached after fields are shown or hidden and before the grids
        ' are configured.
        ShowHideTabsAndFields()
        modGlobal.AttachValidationHandlers(MyBase.Controls)

        ConfgureCommissionsGrid()
        ConfigureCustomFieldsGrid()
        ConfigureViolationsGridNew()

        BindHeaderAndFooterData()

        SetInitialCommissionAccess()

        ' Every secondary-agent commission control is enabled only when the user options allow
        ' secondary agents.
        pnlSecAgentComm.Enabled = UserOptions.AllowSecondaryAgents
        txtAgentComm2.Enabled = UserOptions.AllowSecondaryAgents
        btnCalcAgentComm2.Enabled = UserOptions.AllowSecondaryAgents
        chkAgentPaid2.Enabled = UserOptions.AllowSecondaryAgents
        ' On existing policies, only admins can see commission visibility or change the agents.
        ' cboAgent2 also needs secondary agents to be allowed.
        pnlCommissionVisibility.Visible = (Me.IsNewPolicy OrElse currentLogin.IsAdmin)
        cboAgent.Enabled = (Me.IsNewPolicy OrElse currentLogin.IsAdmin)
        cboAgent2.Enabled = (Me.IsNewPolicy OrElse currentLogin.IsAdmin) AndAlso UserOptions.AllowSecondaryAgents

        ' Cleared only after all binding and grid setup, so anything that reads the flag sees
        ' loading in progress for the whole setup.
        Me.FormLoading = False
    End Sub

    ''' <summary>
    ''' Writes one note with one line per change that PolicyHolder.GetChanges reports against the
    ''' original. No note is saved when there are no changes.
    ''' </summary>
    Private Sub CreatePolicyChangeNote()
        ' ITA 478 Create a note in the policy notes for changes made to the policy holder and its policy
        Dim ph As PolicyHolder = Me.PolicyHolder
        Dim origPH As PolicyHolder = Me.OrigPolicyHolder
        ' Each change supplies PropertyName, OriginalValue and CurrentValue, which are used to
        ' build the lines below.
        Dim changes = ph.GetChanges(origPH)
        If changes.Count > 0 Then
            ' The capacity of about 50 characters per change is only a starting size, and the
            ' builder grows as needed.
            Dim noteText As New System.Text.StringBuilder(changes.Count * 50)
            For Each plvChange In changes
                ' Changes without a property name are skipped. If every change lacks one, a note
                ' with empty text is still saved.
                If plvChange.PropertyName Is Nothing Then Continue For
                ' A name that starts with "*" is written on its own line with no values.
                If plvChange.PropertyName.StartsWith("*") Then
                    noteText.AppendLine(plvChange.PropertyName)
                Else
                    ' Example: a change of Premium from 100 to 120 writes " -Premium: [100] ->
                    ' [120]" followed by a line break.
                    noteText.Append(" -").Append(plvChange.PropertyName).Append(": [")
                    noteText.Append(plvChange.OriginalValue).Append("] -> [")
                    noteText.Append(plvChange.CurrentValue).AppendLine("]")
                End If
            Next
            ' The change list is released once the text is built, since only noteText is used
            ' after this.
            changes.Clear()
            changes = Nothing

            ' Create the note
            Dim nt As New Note(Me.PolicyHolder.RecordID, currentLogin.RecordID, noteText.ToString)
            ' The note is linked to the policy holder's record and to the current login, and the
            ' CompanyLinkID is copied before saving.
            nt.CompanyLinkID = Me.PolicyHolder.CompanyLinkID
            nt.Save()
        End If
    End Sub
End Class
