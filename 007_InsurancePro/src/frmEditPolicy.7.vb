' Builds change-request endorsements for the policy edit form by comparing the edited policy in
' PolicyHolder.Policy against the one in OrigPolicyHolder.Policy, field by field, for homeowner,
' commercial liability and mobile home policies. Each method reads both objects as one
' line-specific policy type. When any compared field differs, it appends one Endorsement to the
' shared Endorsements collection; identical policies add nothing. The endorsement Text is a
' fixed-width report: a heading, a 62-dash rule, then one line per field with the label padded to
' 20 characters, with the PolicyHolder values labelled updated and the OrigPolicyHolder values
' labelled original. Every endorsement here sets PremiumChange to zero, and both policy holders
' must be populated before any of these methods runs.
Imports BusinessObjects
Imports BusinessObjects.PolicyLobs
Imports PRISATRO.Insurance.AU
Imports PRISATRO.Utilities
Imports PRISATRO.Components._3
Imports PRISATRO.IP.Service.Common
Imports PRISATRO.IP.Service.BL.Common

Partial Public Class frmEditPolicy
    Inherits Form

#Region "Activity and Endorsements"
    ''' <summary>
    ''' Records up to two endorsements for the people on a homeowner policy: at most one for the
    ''' primary insured (removal or modification, never both) and at most one for the other insured.
    ''' The two checks run one after the other on separate Person objects, so a change to only the
    ''' other insured still yields its endorsement when the primary insured is unchanged.
    ''' </summary>
    Public Sub CreateEndorsement_HomeownerInfo()

        ' Both policies are read as HOPolicy, so this method only fits homeowner policies.
        Dim policy As HOPolicy = PolicyHolder.Policy
        Dim origPolicy As HOPolicy = OrigPolicyHolder.Policy
        ' pol_ins is the edited insured and orig_ins the earlier one; the text below labels them
        ' updated and original in that sense.
        Dim pol_ins As Person = policy.Insured
        Dim orig_ins As Person = origPolicy.Insured
        ' A deleted flag on the edited insured takes priority over any field comparison. The
        ' removal text shows only the original values, and the modify branch below is skipped even
        ' if fields were also edited.
        If pol_ins.Deleted Then
            Dim end1 As New Endorsement
            With end1
                .Type = "CHANGE REQUEST - REMOVE Insured "
                ' Each label is padded to 20 characters so the values line up in one column. For
                ' example, "FIRST NAME" is 10 characters and gets 10 spaces, so the name starts at
                ' column 21; "SOCIAL SECURITY #" is 17 and gets 3. PadRight never truncates, so a
                ' label longer than 20 would push its value right instead. This removal layout
                ' also lists state licensed and years licensed, which the modify layout leaves
                ' out.
                .Text = "ORIGINAL Insured INFO" & Environment.NewLine &
                    "".PadRight(62, "-"c) & Environment.NewLine &
                    "FIRST NAME".PadRight(20) & orig_ins.FirstName & Environment.NewLine &
                    "LAST NAME".PadRight(20) & orig_ins.LastName & Environment.NewLine &
                    "SOCIAL SECURITY #".PadRight(20) & orig_ins.SSN & Environment.NewLine &
                    "DATE OF BIRTH".PadRight(20) & orig_ins.DOB & Environment.NewLine &
                    "AGE".PadRight(20) & orig_ins.Age & Environment.NewLine &
                    "GENDER".PadRight(20) & orig_ins.Sex & Environment.NewLine &
                    "MARITAL STATUS".PadRight(20) & orig_ins.Marital & Environment.NewLine &
                    "REL. TO INSURED".PadRight(20) & orig_ins.Relation & Environment.NewLine &
                    "DRIVER LICENSE #".PadRight(20) & orig_ins.DrvLicenseNumber & Environment.NewLine &
                    "STATE LICENSED".PadRight(20) & orig_ins.StateLicensed & Environment.NewLine &
                    "YEARS LICENSED".PadRight(20) & orig_ins.LicensePeriod & Environment.NewLine &
                    "Cell Phone".PadRight(20) & orig_ins.CellPhone
                ' Removal is recorded as a request only, with no premium amount attached.
                .PremiumChange = 0
            End With
            ' Appended to the form-level Endorsements collection that every method in this region
            ' adds to.
            Endorsements.Add(end1)
        ElseIf pol_ins.FirstName <> orig_ins.FirstName OrElse
                pol_ins.LastName <> orig_ins.LastName OrElse
                pol_ins.SSN <> orig_ins.SSN OrElse
                pol_ins.DOB <> orig_ins.DOB OrElse
                pol_ins.Age <> orig_ins.Age OrElse
                pol_ins.Sex <> orig_ins.Sex OrElse
                pol_ins.DrvLicenseNumber <> orig_ins.DrvLicenseNumber OrElse
                pol_ins.CellPhone <> orig_ins.CellPhone Then

            ' Reached only when the insured is not deleted. Just eight fields are compared: names,
            ' SSN, DOB, age, sex, license number and cell phone. Marital status, relation,
            ' education, occupation and industry are printed in the text, but a change limited to
            ' them adds no endorsement. For string fields, VB's <> treats Nothing and an empty
            ' string as equal, so turning an unset value into a blank one is not seen as a change.
            Dim end1 As New Endorsement
            With end1
                .Type = "CHANGE REQUEST - MODIFY OWNER "
                ' The updated block comes first, then three blank lines, then the original block,
                ' and the text ends with a trailing newline. Marital status and relation appear
                ' only in the updated block, so the two blocks do not list identical rows.
                .Text = "UPDATED OWNER INFO" & Environment.NewLine &
                    "".PadRight(62, "-"c) & Environment.NewLine &
                    "FIRST NAME".PadRight(20) & pol_ins.FirstName & Environment.NewLine &
                    "LAST NAME".PadRight(20) & pol_ins.LastName & Environment.NewLine &
                    "SOCIAL SECURITY #".PadRight(20) & pol_ins.SSN & Environment.NewLine &
                    "DATE OF BIRTH".PadRight(20) & pol_ins.DOB & Environment.NewLine &
                    "AGE".PadRight(20) & pol_ins.Age & Environment.NewLine &
                    "GENDER".PadRight(20) & pol_ins.Sex & Environment.NewLine &
                    "MARITAL STATUS".PadRight(20) & pol_ins.Marital & Environment.NewLine &
                    "REL. TO INSURED".PadRight(20) & pol_ins.Relation & Environment.NewLine &
                    "DRIVER LICENSE #".PadRight(20) & pol_ins.DrvLicenseNumber & Environment.NewLine &
                    "Cell PHONE".PadRight(20) & pol_ins.CellPhone & Environment.NewLine &
                    "EDUCATION LEVEL".PadRight(20) & pol_ins.EducationLevel & Environment.NewLine &
                    "OCCUPATION".PadRight(20) & pol_ins.Occupation & Environment.NewLine &
                    "INDUSTRY".PadRight(20) & pol_ins.IndustryDesc & Environment.NewLine & Environment.NewLine & Environment.NewLine & Environment.NewLine &
                    "ORIGINAL OWNER INFO" & Environment.NewLine &
                    "".PadRight(62, "-"c) & Environment.NewLine &
                    "FIRST NAME".PadRight(20) & orig_ins.FirstName & Environment.NewLine &
                    "LAST NAME".PadRight(20) & orig_ins.LastName & Environment.NewLine &
                    "SOCIAL SECURITY #".PadRight(20) & orig_ins.SSN & Environment.NewLine &
                    "DATE OF BIRTH".PadRight(20) & orig_ins.DOB & Environment.NewLine &
                    "AGE".PadRight(20) & orig_ins.Age & Environment.NewLine &
                    "GENDER".PadRight(20) & orig_ins.Sex & Environment.NewLine &
                    "DRIVER LICENSE #".PadRight(20) & orig_ins.DrvLicenseNumber & Environment.NewLine &
                    "Cell PHONE".PadRight(20) & orig_ins.CellPhone & Environment.NewLine &
                    "EDUCATION LEVEL".PadRight(20) & orig_ins.EducationLevel & Environment.NewLine &
                    "OCCUPATION".PadRight(20) & orig_ins.Occupation & Environment.NewLine &
                    "INDUSTRY".PadRight(20) & orig_ins.IndustryDesc & Environment.NewLine
                .PremiumChange = 0
            End With
            Endorsements.Add(end1)
        End If
        ' The other insured is checked independently of the primary insured, so this runs even
        ' when a removal or modification endorsement was just added above.
        Dim pol_other_ins As Person = policy.OtherInsured
        Dim orig_other_ins As Person = origPolicy.OtherInsured
        ' A deleted other insured ends the method with no endorsement at all, unlike a deleted
        ' primary insured, whose removal is recorded. Because this is the last check in the
        ' method, Exit Sub has the same effect as skipping the comparison.
        If pol_other_ins.Deleted Then
            Exit Sub
        ElseIf pol_other_ins.FirstName <> orig_other_ins.FirstName OrElse
                pol_other_ins.LastName <> orig_other_ins.LastName OrElse
                pol_other_ins.SSN <> orig_other_ins.SSN OrElse
                pol_other_ins.DOB <> orig_other_ins.DOB OrElse
                pol_other_ins.Age <> orig_other_ins.Age OrElse
                pol_other_ins.Sex <> orig_other_ins.Sex OrElse
                pol_other_ins.DrvLicenseNumber <> orig_other_ins.DrvLicenseNumber OrElse
                pol_other_ins.CellPhone <> orig_other_ins.CellPhone Then

            ' Uses the same eight-field comparison as the primary insured. The Type string reads
            ' ADD OTHER INSURED for any detected difference, because the comparison does not tell
            ' a newly entered person from an edited one.
            Dim end1 As New Endorsement
            With end1
                .Type = "CHANGE REQUEST - ADD OTHER INSURED"
                ' Same layout as the primary-insured modify text, with three blank lines between
                ' the blocks, but marital status and relation are absent from both blocks.
                .Text = "OTHER INSURED UPDATED INFO" & Environment.NewLine &
                    "".PadRight(62, "-"c) & Environment.NewLine &
                    "FIRST NAME".PadRight(20) & pol_other_ins.FirstName & Environment.NewLine &
                    "LAST NAME".PadRight(20) & pol_other_ins.LastName & Environment.NewLine &
                    "SOCIAL SECURITY #".PadRight(20) & pol_other_ins.SSN & Environment.NewLine &
                    "DATE OF BIRTH".PadRight(20) & pol_other_ins.DOB & Environment.NewLine &
                    "AGE".PadRight(20) & pol_other_ins.Age & Environment.NewLine &
                    "GENDER".PadRight(20) & pol_other_ins.Sex & Environment.NewLine &
                    "DRIVER LICENSE #".PadRight(20) & pol_other_ins.DrvLicenseNumber & Environment.NewLine &
                    "CELL PHONE".PadRight(20) & pol_other_ins.CellPhone & Environment.NewLine &
                    "EDUCATION LEVEL".PadRight(20) & pol_other_ins.EducationLevel & Environment.NewLine &
                    "OCCUPATION".PadRight(20) & pol_other_ins.Occupation & Environment.NewLine &
                    "INDUSTRY".PadRight(20) & pol_other_ins.IndustryDesc & Environment.NewLine & Environment.NewLine & Environment.NewLine & Environment.NewLine &
                    "ORIGINAL OTHER INSURED INFO" & Environment.NewLine &
                    "".PadRight(62, "-"c) & Environment.NewLine &
                    "FIRST NAME".PadRight(20) & orig_other_ins.FirstName & Environment.NewLine &
                    "LAST NAME".PadRight(20) & orig_other_ins.LastName & Environment.NewLine &
                    "SOCIAL SECURITY #".PadRight(20) & orig_other_ins.SSN & Environment.NewLine &
                    "DATE OF BIRTH".PadRight(20) & orig_other_ins.DOB & Environment.NewLine &
                    "AGE".PadRight(20) & orig_other_ins.Age & Environment.NewLine &
                    "GENDER".PadRight(20) & orig_other_ins.Sex & Environment.NewLine &
                    "DRIVER LICENSE #".PadRight(20) & orig_other_ins.DrvLicenseNumber & Environment.NewLine &
                    "Cell PHONE".PadRight(20) & orig_other_ins.CellPhone & Environment.NewLine &
                    "EDUCATION LEVEL".PadRight(20) & orig_other_ins.EducationLevel & Environment.NewLine &
                    "OCCUPATION".PadRight(20) & orig_other_ins.Occupation & Environment.NewLine &
                    "INDUSTRY".PadRight(20) & orig_other_ins.IndustryDesc & Environment.NewLine
                .PremiumChange = 0
            End With
            Endorsements.Add(end1)
        End If

    End Sub
    ''' <summary>
    ''' Compares seven coverage amounts and limits on a homeowner policy. When any one differs, it
    ''' adds a single endorsement holding both full sets of values, however many fields changed.
    ''' </summary>
    Public Sub CreateEndorsement_HomeOwnerCoverage()

        Dim policy As HOPolicy = PolicyHolder.Policy
        Dim origPolicy As HOPolicy = OrigPolicyHolder.Policy
        ' For example, if only Deductible moves from 500 to 1000, this condition is true and the
        ' text shows 1000 under UPDATED INFO and 500 under ORIGINAL INFO. Every other row repeats
        ' the same value in both blocks.
        If policy.DwellingAmount <> origPolicy.DwellingAmount OrElse
            policy.ContentsAmount <> origPolicy.ContentsAmount OrElse
            policy.AddlStructureAmount <> origPolicy.AddlStructureAmount OrElse
            policy.LossOfUseAmount <> origPolicy.LossOfUseAmount OrElse
            policy.LiabLimit <> origPolicy.LiabLimit OrElse
            policy.MedPayLimit <> origPolicy.MedPayLimit OrElse
            policy.Deductible <> origPolicy.Deductible Then

            Dim endt As New Endorsement
            With endt
                .Type = "CHANGE REQUEST - HOME OWNER COVERAGE"
                .PremiumChange = 0.0
                ' ControlChars.NewLine is always a carriage return plus line feed, while the
                ' insured method used Environment.NewLine; on Windows both give the same text.
                ' Only two blank lines separate the blocks here, one fewer than in the insured
                ' texts.
                .Text = "UPDATED INFO" & ControlChars.NewLine &
                    "".PadRight(62, "-"c) & ControlChars.NewLine &
                    "DWELLING/BUILDING".PadRight(20) & policy.DwellingAmount & ControlChars.NewLine &
                    "CONTENTS".PadRight(20) & policy.ContentsAmount & ControlChars.NewLine &
                    "ADDL STRUCTURE".PadRight(20) & policy.AddlStructureAmount & ControlChars.NewLine &
                    "LOSS OF USE".PadRight(20) & policy.LossOfUseAmount & ControlChars.NewLine &
                    "LIABILITY LIMITS".PadRight(20) & policy.LiabLimit & ControlChars.NewLine &
                    "MEDICAL PAYMENTS".PadRight(20) & policy.MedPayLimit & ControlChars.NewLine &
                    "DEDUCTIBLE".PadRight(20) & policy.Deductible & ControlChars.NewLine & ControlChars.NewLine & ControlChars.NewLine &
                    "ORIGINAL INFO" & ControlChars.NewLine &
                    "".PadRight(62, "-"c) & ControlChars.NewLine &
                    "DWELLING/BUILDING".PadRight(20) & origPolicy.DwellingAmount & ControlChars.NewLine &
                    "CONTENTS".PadRight(20) & origPolicy.ContentsAmount & ControlChars.NewLine &
                    "ADDL STRUCTURE".PadRight(20) & origPolicy.AddlStructureAmount & ControlChars.NewLine &
                    "LOSS OF USE".PadRight(20) & origPolicy.LossOfUseAmount & ControlChars.NewLine &
                    "LIABILITY LIMITS".PadRight(20) & origPolicy.LiabLimit & ControlChars.NewLine &
                    "MEDICAL PAYMENTS".PadRight(20) & origPolicy.MedPayLimit & ControlChars.NewLine &
                    "DEDUCTIBLE".PadRight(20) & origPolicy.Deductible
            End With
            Endorsements.Add(endt)
        End If
    End Sub
    ''' <summary>
    ''' Handles general liability for two policy shapes. A COPolicy can have the coverage switched
    ''' on or off, so it may produce an added, removed or changed endorsement. Any other policy is
    ''' read as a CGLPolicy and is only checked for changed amounts.
    ''' </summary>
    Public Sub CreateEndorsement_CommercialGeneralLiabilityCoverage()

        ' Comparing type Name strings matches only an object whose runtime type name is exactly
        ' COPolicy. A subclass has its own name and falls through to the CGLPolicy branch.
        If PolicyHolder.Policy.GetType.Name = GetType(COPolicy).Name Then
            Dim policy As COPolicy = PolicyHolder.Policy
            Dim origPolicy As COPolicy = OrigPolicyHolder.Policy
            ' The HasGenLiab flags pick one of four cases. Both true compares the seven amounts;
            ' only the edited flag true records an addition; only the original flag true records a
            ' removal; both false adds nothing, since no branch covers that case.
            If origPolicy.HasGenLiab AndAlso policy.HasGenLiab Then
                ' These are the same seven fields, in the same order and layout, as the CGLPolicy
                ' branch below. Keeping the two in step keeps the endorsement text identical for
                ' both policy shapes.
                If policy.GenAggregateAmount <> origPolicy.GenAggregateAmount OrElse
                    policy.ProductsAggregateAmount <> origPolicy.ProductsAggregateAmount OrElse
                    policy.PersonalAdvertisingInjuryLimit <> origPolicy.PersonalAdvertisingInjuryLimit OrElse
                    policy.EachOccurrenceAmount <> origPolicy.EachOccurrenceAmount OrElse
                    policy.FireDamageLimit <> origPolicy.FireDamageLimit OrElse
                    policy.MedPayLimit <> origPolicy.MedPayLimit OrElse
                    policy.AnnualReceipts <> origPolicy.AnnualReceipts Then

                    Dim end1 As New Endorsement
                    With end1
                        .Type = "CHANGE REQUEST - COMMERCIAL GENERAL LIABILITY COVERAGE"
                        ' The updated values come first, then the original ones, with two blank
                        ' lines between. "PRODUCTS AGGREGATE" is 18 characters and gets 2 spaces;
                        ' "PERS & ADV INJURY" is 17 and gets 3.
                        .Text = "UPDATED INFO" & ControlChars.NewLine &
                            "".PadRight(62, "-"c) & ControlChars.NewLine &
                            "GENERAL AGGREGATE".PadRight(20) & policy.GenAggregateAmount & ControlChars.NewLine &
                            "PRODUCTS AGGREGATE".PadRight(20) & policy.ProductsAggregateAmount & ControlChars.NewLine &
                            "PERS & ADV INJURY".PadRight(20) & policy.PersonalAdvertisingInjuryLimit & ControlChars.NewLine &
                            "EACH OCCURRENCE".PadRight(20) & policy.EachOccurrenceAmount & ControlChars.NewLine &
                            "FIRE DAMAGE".PadRight(20) & policy.FireDamageLimit & ControlChars.NewLine &
                            "MEDICAL EXPENSE".PadRight(20) & policy.MedPayLimit & ControlChars.NewLine &
                            "ANNUAL RECEIPTS".PadRight(20) & policy.AnnualReceipts & ControlChars.NewLine & ControlChars.NewLine & ControlChars.NewLine &
                            "ORIGINAL INFO" & ControlChars.NewLine &
                            "".PadRight(62, "-"c) & ControlChars.NewLine &
                            "GENERAL AGGREGATE".PadRight(20) & origPolicy.GenAggregateAmount & ControlChars.NewLine &
                            "PRODUCTS AGGREGATE".PadRight(20) & origPolicy.ProductsAggregateAmount & ControlChars.NewLine &
                            "PERS & ADV INJURY".PadRight(20) & origPolicy.PersonalAdvertisingInjuryLimit & ControlChars.NewLine &
                            "EACH OCCURRENCE".PadRight(20) & origPolicy.EachOccurrenceAmount & ControlChars.NewLine &
                            "FIRE DAMAGE".PadRight(20) & origPolicy.FireDamageLimit & ControlChars.NewLine &
                            "MEDICAL EXPENSE".PadRight(20) & origPolicy.MedPayLimit & ControlChars.NewLine &
                            "ANNUAL RECEIPTS".PadRight(20) & origPolicy.AnnualReceipts
                        ' PremiumChange is zero in every branch of this method, including the
                        ' addition and the removal of the whole coverage.
                        .PremiumChange = 0.0
                    End With
                    Endorsements.Add(end1)
                End If
            ElseIf Not origPolicy.HasGenLiab AndAlso policy.HasGenLiab Then
                ' Coverage was off in the original and is on now, so only the edited amounts are
                ' reported. The endorsement is added whatever those amounts are, even if they
                ' match old values still held in the original object.
                Dim end1 As New Endorsement
                With end1
                    .Type = "ADDED COVERAGE - COMMERCIAL GENERAL LIABILITY"
                    ' A single block with no original section and no trailing newline.
                    .Text = "ADDED INFO" & ControlChars.NewLine &
                        "".PadRight(62, "-"c) & ControlChars.NewLine &
                        "GENERAL AGGREGATE".PadRight(20) & policy.GenAggregateAmount & ControlChars.NewLine &
                        "PRODUCTS AGGREGATE".PadRight(20) & policy.ProductsAggregateAmount & ControlChars.NewLine &
                        "PERS & ADV INJURY".PadRight(20) & policy.PersonalAdvertisingInjuryLimit & ControlChars.NewLine &
                        "EACH OCCURRENCE".PadRight(20) & policy.EachOccurrenceAmount & ControlChars.NewLine &
                        "FIRE DAMAGE".PadRight(20) & policy.FireDamageLimit & ControlChars.NewLine &
                        "MEDICAL EXPENSE".PadRight(20) & policy.MedPayLimit & ControlChars.NewLine &
                        "ANNUAL RECEIPTS".PadRight(20) & policy.AnnualReceipts
                    .PremiumChange = 0.0
                End With
                Endorsements.Add(end1)
            ElseIf origPolicy.HasGenLiab AndAlso Not policy.HasGenLiab Then
                ' The reverse case: coverage was dropped. The text lists the original amounts
                ' being removed and ignores whatever the edited policy still holds in those
                ' fields.
                Dim end1 As New Endorsement
                With end1
                    .Type = "REMOVED COVERAGE - COMMERCIAL GENERAL LIABILITY"
                    .Text = "REMOVED INFO" & ControlChars.NewLine &
                        "".PadRight(62, "-"c) & ControlChars.NewLine &
                        "GENERAL AGGREGATE".PadRight(20) & origPolicy.GenAggregateAmount & ControlChars.NewLine &
                        "PRODUCTS AGGREGATE".PadRight(20) & origPolicy.ProductsAggregateAmount & ControlChars.NewLine &
                        "PERS & ADV INJURY".PadRight(20) & origPolicy.PersonalAdvertisingInjuryLimit & ControlChars.NewLine &
                        "EACH OCCURRENCE".PadRight(20) & origPolicy.EachOccurrenceAmount & ControlChars.NewLine &
                        "FIRE DAMAGE".PadRight(20) & origPolicy.FireDamageLimit & ControlChars.NewLine &
                        "MEDICAL EXPENSE".PadRight(20) & origPolicy.MedPayLimit & ControlChars.NewLine &
                        "ANNUAL RECEIPTS".PadRight(20) & origPolicy.AnnualReceipts
                    .PremiumChange = 0.0
                End With
                Endorsements.Add(end1)
            End If
        Else
            ' Any policy whose type name is not COPolicy is read as a CGLPolicy here. No coverage
            ' on/off flag is checked, so only amount changes can produce an endorsement.
            Dim policy As CGLPolicy = PolicyHolder.Policy
            Dim origPolicy As CGLPolicy = OrigPolicyHolder.Policy
            ' For example, raising EachOccurrenceAmount from 1000000 to 2000000 with nothing else
            ' changed makes this true. It yields one endorsement that lists all seven fields
            ' twice.
            If policy.GenAggregateAmount <> origPolicy.GenAggregateAmount OrElse
                policy.ProductsAggregateAmount <> origPolicy.ProductsAggregateAmount OrElse
                policy.PersonalAdvertisingInjuryLimit <> origPolicy.PersonalAdvertisingInjuryLimit OrElse
                policy.EachOccurrenceAmount <> origPolicy.EachOccurrenceAmount OrElse
                policy.FireDamageLimit <> origPolicy.FireDamageLimit OrElse
                policy.MedPayLimit <> origPolicy.MedPayLimit OrElse
                policy.AnnualReceipts <> origPolicy.AnnualReceipts Then

                Dim end1 As New Endorsement
                With end1
                    .Type = "CHANGE REQUEST - COMMERCIAL GENERAL LIABILITY COVERAGE"
                    ' The Type and Text match the COPolicy change case exactly, so both policy
                    ' shapes give the same endorsement for the same values.
                    .Text = "UPDATED INFO" & ControlChars.NewLine &
                        "".PadRight(62, "-"c) & ControlChars.NewLine &
                        "GENERAL AGGREGATE".PadRight(20) & policy.GenAggregateAmount & ControlChars.NewLine &
                        "PRODUCTS AGGREGATE".PadRight(20) & policy.ProductsAggregateAmount & ControlChars.NewLine &
                        "PERS & ADV INJURY".PadRight(20) & policy.PersonalAdvertisingInjuryLimit & ControlChars.NewLine &
                        "EACH OCCURRENCE".PadRight(20) & policy.EachOccurrenceAmount & ControlChars.NewLine &
                        "FIRE DAMAGE".PadRight(20) & policy.FireDamageLimit & ControlChars.NewLine &
                        "MEDICAL EXPENSE".PadRight(20) & policy.MedPayLimit & ControlChars.NewLine &
                        "ANNUAL RECEIPTS".PadRight(20) & policy.AnnualReceipts & ControlChars.NewLine & ControlChars.NewLine & ControlChars.NewLine &
                        "ORIGINAL INFO" & ControlChars.NewLine &
                        "".PadRight(62, "-"c) & ControlChars.NewLine &
                        "GENERAL AGGREGATE".PadRight(20) & origPolicy.GenAggregateAmount & ControlChars.NewLine &
                        "PRODUCTS AGGREGATE".PadRight(20) & origPolicy.ProductsAggregateAmount & ControlChars.NewLine &
                        "PERS & ADV INJURY".PadRight(20) & origPolicy.PersonalAdvertisingInjuryLimit & ControlChars.NewLine &
                        "EACH OCCURRENCE".PadRight(20) & origPolicy.EachOccurrenceAmount & ControlChars.NewLine &
                        "FIRE DAMAGE".PadRight(20) & origPolicy.FireDamageLimit & ControlChars.NewLine &
                        "MEDICAL EXPENSE".PadRight(20) & origPolicy.MedPayLimit & ControlChars.NewLine &
                        "ANNUAL RECEIPTS".PadRight(20) & origPolicy.AnnualReceipts
                    .PremiumChange = 0.0
                End With
                Endorsements.Add(end1)
            End If
        End If

    End Sub
    ''' <summary>
    ''' The mobile home counterpart of the homeowner coverage check. It compares eight fields
    ''' (value, contents, theft, adjacent structure, replacement cost, liability, flood and
    ''' deductible) and adds at most one endorsement.
    ''' </summary>
    Public Sub CreateEndorsement_MobileHomeCoverage()

        ' Both policies are read as MHPolicy, so this method only fits mobile home policies.
        Dim policy As MHPolicy = PolicyHolder.Policy
        Dim origPolicy As MHPolicy = OrigPolicyHolder.Policy
        If policy.Value <> origPolicy.Value OrElse
            policy.ContentsAmount <> origPolicy.ContentsAmount OrElse
            policy.TheftAmount <> origPolicy.TheftAmount OrElse
            policy.AdjacentStructureAmount <> origPolicy.AdjacentStructureAmount OrElse
            policy.ReplacementCostAmount <> origPolicy.ReplacementCostAmount OrElse
            policy.LiabLimit <> origPolicy.LiabLimit OrElse
            policy.FloodLimit <> origPolicy.FloodLimit OrElse
            policy.Deductible <> origPolicy.Deductible Then

            Dim endt As New Endorsement
            With endt
                .Type = "CHANGE REQUEST - MOBILE HOME COVERAGE"
                .PremiumChange = 0.0
                ' Same two-block layout as the other coverage checks. "REPLACEMENT COST" is 16
                ' characters and gets 4 spaces of padding, and "ADJ STRUCTURE" is 13 and gets 7.
                .Text = "UPDATED INFO" & ControlChars.NewLine &
                    "".PadRight(62, "-"c) & ControlChars.NewLine &
                    "VALUE".PadRight(20) & policy.Value & ControlChars.NewLine &
                    "CONTENTS".PadRight(20) & policy.ContentsAmount & ControlChars.NewLine &
                    "THEFT".PadRight(20) & policy.TheftAmount & ControlChars.NewLine &
                    "ADJ STRUCTURE".PadRight(20) & policy.AdjacentStructureAmount & ControlChars.NewLine &
                    "REPLACEMENT COST".PadRight(20) & policy.ReplacementCostAmount & ControlChars.NewLine &
                    "LIABILITY LIMITS".PadRight(20) & policy.LiabLimit & ControlChars.NewLine &
                    "FLOOD".PadRight(20) & policy.FloodLimit & ControlChars.NewLine &
                    "DEDUCTIBLE".PadRight(20) & policy.Deductible & ControlChars.NewLine & ControlChars.NewLine & ControlChars.NewLine &
                    "ORIGINAL INFO" & ControlChars.NewLine &
                    "".PadRight(62, "-"c) & ControlChars.NewLine &
                    "VALUE".PadRight(20) & origPolicy.Value & ControlChars.NewLine &
                    "CONTENTS".PadRight(20) & origPolicy.ContentsAmount & ControlChars.NewLine &
                    "THEFT".PadRight(20) & origPolicy.TheftAmount & ControlChars.NewLine &
                    "ADJ STRUCTURE".PadRight(20) & origPolicy.AdjacentStructureAmount & ControlChars.NewLine &
                    "REPLACEMENT COST".PadRight(20) & origPolicy.ReplacementCostAmount & ControlChars.NewLine &
                    "LIABILITY LIMITS".PadRight(20) & origPolicy.LiabLimit & ControlChars.NewLine &
                    "FLOOD".PadRight(20) & origPolicy.FloodLimit & ControlChars.NewLine &
                    "DEDUCTIBLE".PadRight(20) & origPolicy.Deductible
            End With
            Endorsements.Add(endt)
        End If

    End Sub
    ''' <summary>
    ''' Checks ten descriptive rating fields of a mobile home. When any differ, it adds one
    ''' endorsement listing all ten, updated then original. It reads the same MHPolicy pair as the
    ''' coverage check but shares no state with it, so one edit session can yield both endorsements.
    ''' </summary>
    Public Sub CreateEndorsement_MobileHomeRatingInfo()

        Dim policy As MHPolicy = PolicyHolder.Policy
        Dim origPolicy As MHPolicy = OrigPolicyHolder.Policy
        ' Every field printed in the text is also compared here, unlike the insured check, where
        ' some printed fields are never compared.
        If policy.Make <> origPolicy.Make OrElse
            policy.Model <> origPolicy.Model OrElse
            policy.YearBuilt <> origPolicy.YearBuilt OrElse
            policy.LengthWidth <> origPolicy.LengthWidth OrElse
            policy.TiedDown <> origPolicy.TiedDown OrElse
            policy.TypeOfSiding <> origPolicy.TypeOfSiding OrElse
            policy.ParkName <> origPolicy.ParkName OrElse
            policy.Skirted <> origPolicy.Skirted OrElse
            policy.FirePlace <> origPolicy.FirePlace OrElse
            policy.InsideCityLimits <> origPolicy.InsideCityLimits Then


            Dim endt As New Endorsement
            With endt
                .Type = "CHANGE REQUEST - MOBILE HOME RATING INFO"
                .PremiumChange = 0.0
                ' Only InsideCityLimits goes through PRISATROConstants.BoolToYesNo before
                ' concatenation. The other fields, TiedDown, Skirted and FirePlace included, are
                ' appended with & as they are, so they appear in their default string form.
                ' "INSIDE CITY LIMITS" is 18 characters and gets 2 spaces.
                .Text = "UPDATED INFO" & ControlChars.NewLine &
                    "".PadRight(62, "-"c) & ControlChars.NewLine &
                    "MAKE".PadRight(20) & policy.Make & ControlChars.NewLine &
                    "MODEL".PadRight(20) & policy.Model & ControlChars.NewLine &
                    "YEAR BUILT".PadRight(20) & policy.YearBuilt & ControlChars.NewLine &
                    "LENGTH X WIDTH".PadRight(20) & policy.LengthWidth & ControlChars.NewLine &
                    "TIED DOWN".PadRight(20) & policy.TiedDown & ControlChars.NewLine &
                    "TYPE OF SIDING".PadRight(20) & policy.TypeOfSiding & ControlChars.NewLine &
                    "PARK NAME".PadRight(20) & policy.ParkName & ControlChars.NewLine &
                    "SKIRTED".PadRight(20) & policy.Skirted & ControlChars.NewLine &
                    "FIRE PLACE".PadRight(20) & policy.FirePlace & ControlChars.NewLine &
                    "INSIDE CITY LIMITS".PadRight(20) & PRISATROConstants.BoolToYesNo(policy.InsideCityLimits) & ControlChars.NewLine & ControlChars.NewLine & ControlChars.NewLine &
                    "ORIGINAL INFO" & ControlChars.NewLine &
                    "".PadRight(62, "-"c) & ControlChars.NewLine &
                    "MAKE".PadRight(20) & origPolicy.Make & ControlChars.NewLine &
                    "MODEL".PadRight(20) & origPolicy.Model & ControlChars.NewLine &
                    "YEAR BUILT".PadRight(20) & origPolicy.YearBuilt & ControlChars.NewLine &
                    "LENGTH X WIDTH".PadRight(20) & origPolicy.LengthWidth & ControlChars.NewLine &
                    "TIED DOWN".PadRight(20) & origPolicy.TiedDown & ControlChars.NewLine &
                    "TYPE OF SIDING".PadRight(20) & origPolicy.TypeOfSiding & ControlChars.NewLine &
                    "PARK NAME".PadRight(20) & origPolicy.ParkName & ControlChars.NewLine &
                    "SKIRTED".PadRight(20) & origPolicy.Skirted & ControlChars.NewLine &
                    "FIRE PLACE".PadRight(20) & origPolicy.FirePlace & ControlChars.NewLine &
                    "INSIDE CITY LIMITS".PadRight(20) & PRISATROConstants.BoolToYesNo(origPolicy.InsideCityLimits)
            End With
            ' As in every method here, nothing checks Endorsements for an existing entry of the
            ' same Type first. Running the method twice on the same pair of policies calls Add a
            ' second time with an identical endorsement.
            Endorsements.Add(endt)
        End If

    End Sub
#End Region

End Class
