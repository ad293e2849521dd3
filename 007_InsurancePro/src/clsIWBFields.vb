''' <summary>
''' Maps form control IDs to two kinds of names: a readable label held in myHash and a target field
''' name held in ipHash. The constructor fills both tables once, and the public functions only read
''' them. getName returns the label, or a name built from the ID when no label is stored.
''' getIPFieldName looks up the target name, and under a header starting with VEHICLE or DRIVER it
''' adds a slot number from 1 to 4 to recurring fields, taken from the header's last character.
''' </summary>
Public Class clsIWBFields
    ''' <summary>
    ''' Control ID to display label, read only by getName; several IDs share a label, so labels need
    ''' not be unique.
    ''' </summary>
    Dim myHash As New Hashtable
    ''' <summary>
    ''' Control ID to target field name, read by getIPFieldName; an empty string value marks a
    ''' control that has no target field.
    ''' </summary>
    Dim ipHash As New Hashtable

    Public Sub New()
        ' Hashtable.Add throws ArgumentException on a key that is already present, so adding any
        ' ID twice to the same table makes construction fail.
        myHash.Add("ddlPrefix", "Name")
        myHash.Add("ddlPrefix2", "Name")
        myHash.Add("ddlPrefixDriverAdd", "Name of Driver To Add")
        myHash.Add("ddlPrefixDriverRemove", "Name of Driver To Remove")
        myHash.Add("txtPrimaryFirst", "First Name")
        myHash.Add("txtPrimaryLast", "Last Name")
        myHash.Add("ddlSuffix", "Suffix")
        myHash.Add("txtStreet", "Street")
        myHash.Add("txtCity", "City")
        ' The default Hashtable comparer is case-sensitive, so ddlstate and ddlState are two
        ' separate keys that both resolve to the same label.
        myHash.Add("ddlstate", "State")
        myHash.Add("ddlState", "State")
        myHash.Add("txtZip", "Zip")
        myHash.Add("txtPrimaryNumber", "Primary Number")
        myHash.Add("txtExt", "Extention")
        myHash.Add("txtAlternateNumber", "Alternate Number")
        myHash.Add("txtExt2", "Extention")
        myHash.Add("txtExt3", "Extention")
        myHash.Add("txtExt4", "Extention")
        myHash.Add("txtEmail", "Email")
        myHash.Add("ddlBirthMonth", "Birthday")
        myHash.Add("ddlBirthMonth2", "Birthday")
        myHash.Add("ddlMartialStatus", "Martial Status")
        myHash.Add("ddlGender", "Gender")
        myHash.Add("ddlSpouseGender", "Gender")
        myHash.Add("ddlVehicleYear", "Vehicle Year")
        myHash.Add("txtMake", "Make")
        myHash.Add("txtModel", "Model")
        myHash.Add("txtVin", "Vin #")
        myHash.Add("ddlCylinders", "Cylinders")
        myHash.Add("ddlCoverage", "Coverage")
        myHash.Add("ddlComp", "Comprehensive Deductable")
        myHash.Add("ddlColl", "Collision Deductable")
        myHash.Add("ddlPercent", "Percentage Vehicle Driven")
        myHash.Add("txtAnnualMileage", "Annual Mileage")
        myHash.Add("ddlLastInsuranceMonth", "Last Insurance Month")
        myHash.Add("ddlInsurance", "Has Insurance")
        myHash.Add("ddlInsuranceMonth", "Last Insurance Date")
        myHash.Add("txtPolicy", "Policy #")
        myHash.Add("txtCompany", "Company Name")
        myHash.Add("txtSendingCompany", "Company Name")
        myHash.Add("txtSendCity", "City")
        myHash.Add("ddlSendState", "State")
        myHash.Add("txtSendZip", "Zip")
        myHash.Add("txtSendingPrimaryNumber", "Primary Number")
        myHash.Add("txtSendingAlternateNumber", "Alternate Number")
        myHash.Add("txtSendingFax", "Fax")
        myHash.Add("txtSendingEmail", "Email")
        myHash.Add("ddlIncidentMonth", "Date Incident Took Place")
        myHash.Add("ddlMonthEnterMexico", "Date Entering Mexico")
        myHash.Add("ddlMonthLeaveMexico", "Date Leaving Mexico")
        myHash.Add("ddlVehiclePeriodMexico", "In Mexico Over 180 days")
        myHash.Add("ddlOperatorPrefix", "Operator Name")
        myHash.Add("txtSquareFootage", "Square Footage")
        myHash.Add("txtEstimatedValue", "Estimated Value")
        myHash.Add("ddlPrimaryFeet", "Feet")
        myHash.Add("ddlPrimaryInches", "Inches")
        myHash.Add("ddlSpouseFeet", "Feet")
        myHash.Add("ddlSpouseInches", "Inches")
        myHash.Add("txtPrimaryWeight", "Weight")
        myHash.Add("ddlPrimaryTobacco", "Tobacco Used")
        myHash.Add("ddlSpouseTobacco", "Tobacco Used")
        myHash.Add("ddlExistingCoverage", "Existing Coverage")
        myHash.Add("ddlChildren", "Number of Children Covered")
        myHash.Add("txtCostPreviousCoverage", "Previous Coverage Cost")
        myHash.Add("ddlCoverageDesired", "Coverage Desired")
        myHash.Add("ddlAddExistingCoverage", "Add Existing Coverage")
        myHash.Add("txtAnnualIncome", "Annual Income")
        myHash.Add("txtDesiredCoverage", "Desired Coverage")
        myHash.Add("ddlChangeMonth", "Desired Affective Date")
        myHash.Add("ddlExpirationMonth", "Expiration Month")
        myHash.Add("txtDwellingAmount", "Amount Requested on Dwelling")
        myHash.Add("txtContentAmount", "Amount Requested on Contents")
        myHash.Add("ddlCoverageLength", "Length of Coverage Desired (yrs)")
        myHash.Add("txtFormerStreet", "Street")
        myHash.Add("txtFormerCity", "City")
        myHash.Add("txtFormerZip", "Zip")
        myHash.Add("ddlFormerState", "State")
        myHash.Add("txtNewStreet", "Street")
        myHash.Add("txtNewCity", "City")
        myHash.Add("txtNewZip", "Zip")
        myHash.Add("ddlNewState", "State")
        myHash.Add("txtTime_With_Prior_Company", "Months With Prior Company")
        myHash.Add("ddlPurchaseMonth", "Date Purchased")

        ' driver check
        myHash.Add("txt_policyNumber", "Policy Number")
        ' These keys do not begin with txt or ddl, so getName only reads well for them because a
        ' label is stored here.
        myHash.Add("txtName", "Name")
        myHash.Add("txt_eMail", "E-Mail")
        myHash.Add("txt_street", "Street")
        myHash.Add("txt_city", "City")
        myHash.Add("drp_state", "State")
        myHash.Add("txt_zip", "ZIP Code")
        myHash.Add("txt_phone", "Phone Number")
        myHash.Add("drp_creditCardType", "Credit Card Type")
        myHash.Add("txt_ccNumber", "Credit Card Number")
        myHash.Add("drp_expiration", "Credit Card Expiration")
        myHash.Add("ddl_exp_mo", "Credit Card Expiration Month")
        myHash.Add("drp_expiration_year", "Credit Card Expiration Year")
        myHash.Add("txt_securityCode", "Credit Card Security Code")
        myHash.Add("txt_ccZIP", "Credit Card Billing ZIP Code")
        myHash.Add("txt_chargeAmt", "Charge Amount")

        ' End of Driver Check

        ipHash.Add("ddlPrefixDriverAdd", "fname")
        ipHash.Add("ddlPrefixDriverRemove", "fname")
        ipHash.Add("txtPrimaryFirst", "_applicantName")
        ipHash.Add("txtPrimaryLast", "_applicantName")
        ipHash.Add("txtStreet", "addressStreet")
        ipHash.Add("txtCity", "addressCity")
        ipHash.Add("ddlstate", "addressState")
        ipHash.Add("ddlState", "addressState")
        ipHash.Add("txtZip", "addressZip")
        ipHash.Add("txtPrimaryNumber", "homePhone")
        ipHash.Add("txtAlternateNumber", "workPhone")
        ipHash.Add("txtEmail", "clientEmail")
        ipHash.Add("ddlOwn_Or_Rent", "ownHome")
        ipHash.Add("ddlHave_Insurance", "priorInsurance")
        ipHash.Add("ddlInsurance", "priorInsurance")
        ipHash.Add("SSN", "ssn1")
        ipHash.Add("ddlBodily_Injury_Liability", "bodily")
        ipHash.Add("ddlProperty_Damage_Liability", "property")
        ipHash.Add("ddlUninsured_Motorist_Bodily_Injury", "unbi")
        ipHash.Add("ddlUninsured_Motorist_Property_Damage", "unpd")
        ipHash.Add("ddlMedical_Pay", "medical")
        ipHash.Add("txtDriver_Name", "fname")
        ipHash.Add("ddlRelationship", "relation")
        ipHash.Add("ddlDriver_Gender", "gender")
        ipHash.Add("ddlMarital_Status", "married")
        ipHash.Add("txtDOB", "dob")
        ipHash.Add("txtLicense_Number", "dl")
        ipHash.Add("ddlState_Issued", "dlstate")
        ipHash.Add("ddlRequire_SR22", "drSR22_")
        ' Month, day and year controls all resolve to _dob1, which is a recurring field. For
        ' example, key ddlDay under header "DRIVER 2" becomes "_dob12".
        ipHash.Add("ddlBirthMonth", "_dob1")
        ipHash.Add("ddlDay", "_dob1")
        ipHash.Add("ddlYear", "_dob1")
        ipHash.Add("ddlBirthMonth2", "_dob2")
        ipHash.Add("ddlGender", "gender1")
        ipHash.Add("ddlSpouseGender", "gender2")
        ipHash.Add("ddlVehicle_Year", "year")
        ipHash.Add("txtVin_Number", "vin")
        ipHash.Add("ddlVehicleYear", "year")
        ipHash.Add("txtMake", "make")
        ipHash.Add("txtModel", "model")
        ipHash.Add("txtVin", "vin")
        ipHash.Add("ddlComp", "comp")
        ipHash.Add("ddlColl", "coll")
        ipHash.Add("ddlComprehensive_Deductable", "comp")
        ipHash.Add("ddlCollision_Deductable", "coll")
        ipHash.Add("ddlTowing", "tow")
        ipHash.Add("ddlRental", "rent")
        ipHash.Add("txtPolicy", "policyNum")
        ipHash.Add("txtCompany", "_companyID")

        'The IP doesn't contain this info!
        ipHash.Add("txtSendingCompany", "")
        ipHash.Add("txtSendCity", "")
        ipHash.Add("ddlSendState", "")
        ipHash.Add("txtSendZip", "")
        ipHash.Add("txtSendingPrimaryNumber", "")
        ipHash.Add("txtSendingAlternateNumber", "")
        ipHash.Add("txtSendingFax", "")
        ipHash.Add("txtSendingEmail", "")
        ' End IP doesn't contain this info!

        ipHash.Add("ddlDriver", "driverNum")
        ipHash.Add("ddlViolation", "violation")
        ipHash.Add("txtDateOccurred", "accDate")
        ipHash.Add("txtAdditionalInformation", "accNotes")
        ' These two values are label text rather than short codes; they are not recurring fields,
        ' so they come back unchanged.
        ipHash.Add("ddlExpirationMonth", "Expiration Month")
        ipHash.Add("ddlPurchaseMonth", "Date Purchased")

        'Driver Check ( Basic Information, Driver Information, Violations)

        ipHash.Add("txt_policyNumber", "policyNum")
        ipHash.Add("txtName", "applicantName")
        ipHash.Add("txt_eMail", "E-Mail")
        ipHash.Add("txt_street", "Street")
        ipHash.Add("txt_city", "City")
        ipHash.Add("drp_state", "State")
        ipHash.Add("txt_zip", "ZIP Code")
        ipHash.Add("txt_phone", "Phone Number")

        ' End of Driver Check
    End Sub

    ''' <summary>
    ''' The return type is not declared, so this returns Object. A missing key makes the indexer
    ''' return Nothing, Trim turns that into "", and the fallback runs. For example, ddlOwn_Or_Rent
    ''' has no label and becomes "Own Or Rent". Replace removes txt and ddl anywhere in the key, not
    ''' only at its start.
    ''' </summary>
    Public Function getName(ByVal key As String)
        If Trim(myHash(key)) = "" Then
            key = key.Replace("txt", "")
            key = key.Replace("ddl", "")
            key = key.Replace("_", " ")
            Return key
        Else
            Return myHash(key)
        End If

    End Function

    ''' <summary>
    ''' Each listed Case has an empty body, so a match leaves Result at True and only unlisted names
    ''' reach Case Else. The list holds exactly the target names that can appear once per driver or
    ''' vehicle slot.
    ''' </summary>
    Private Function isRecurringField(ByVal fld As String) As Boolean
        Dim Result As Boolean = True
        Select Case fld
            Case "fname"
            Case "relation"
            Case "gender"
            Case "married"
            Case "dob"
            Case "dl"
            Case "dlstate"
            Case "drSR22_"
            Case "_dob1"
            Case "_dob2"
            Case "year"
            Case "vin"
            Case "make"
            Case "model"
            Case "comp"
            Case "coll"
            Case "tow"
            Case "rent"
            Case Else
                Result = False
        End Select
        Return Result
    End Function

    Public Function getIPFieldName(ByVal hdr As String, ByVal key As String) As String
        Dim result As String

        ' An unknown key gives Nothing, and VB treats Nothing = "" as True, so the next check
        ' returns Nothing for unknown keys and "" for keys mapped to empty. Callers can receive
        ' either value.
        result = ipHash(key)

        If result = "" Then
            Return result
        End If

        If result.StartsWith("_") Then
        End If

        ' Or and And evaluate both sides, so hdr must not be Nothing once a non-empty name is
        ' found, or StartsWith throws. The prefix test is case-sensitive, so "Vehicle 2" gets no
        ' suffix.
        If (hdr.StartsWith("VEHICLE") Or hdr.StartsWith("DRIVER")) _
                    And isRecurringField(result) Then
            ' Only the last character of hdr is examined. For example, "VEHICLE" ends in "E",
            ' which is not numeric, so "year" becomes "year1". "DRIVER 12" yields slot 2, not 12.
            If Not IsNumeric(Microsoft.VisualBasic.Right(hdr, 1)) Then
                result &= "1"
            Else
                ' Digits outside 1 to 4 fall back to slot 1. For example, "DRIVER 0" and "DRIVER
                ' 7" both turn "fname" into "fname1".
                If Val(Microsoft.VisualBasic.Right(hdr, 1)) < 1 Or _
                   Val(Microsoft.VisualBasic.Right(hdr, 1)) > 4 Then
                    result &= "1"
                Else
                    ' The appended digit comes straight from the header, so "VEHICLE 3" with key
                    ' txtVin gives "vin3".
                    result &= Microsoft.VisualBasic.Right(hdr, 1)
                End If
            End If
        End If

        ' Names that need no slot come back as looked up. For example, header "POLICY" with key
        ' txtPolicy returns "policyNum".
        Return result
    End Function

End Class
