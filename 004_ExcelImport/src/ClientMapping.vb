''' <summary>
''' Holds the lookup tables that tie the display labels used when mapping import data to target
''' field names, each with an expected type and maximum length, and checks incoming values against
''' them. The constructor fills five Hashtables, one per record kind, keyed by label. Every later
''' lookup picks a table by the MapFieldType passed in. GetIPFieldsList supplies the labels a column
''' can be mapped to, GetIPFieldName turns a chosen label into its target field, and ValidateValue
''' checks one value for a given row, throwing on any mismatch. The tables are filled only in New
''' and only read afterwards.
''' </summary>
Public Class clsMapping
    ''' <summary>
    ''' Each table maps a label string to its FieldType. Hashtable keys compare case-sensitively by
    ''' default, so callers must pass a label exactly as added, e.g. "Agent email" with a lower-case
    ''' e.
    ''' </summary>
    Dim dicClientFields As New Hashtable
    Dim dicPolicyFields As New Hashtable
    Dim dicAgentFields As New Hashtable
    Dim dicCompanyFields As New Hashtable
    ''' <summary>
    ''' Holds the auto-policy labels: the driver and car counts, six numbered insured slots, the
    ''' coverage limits, and eight fields for each of six numbered cars. The slot number is carried
    ''' as the suffix of each target field name.
    ''' </summary>
    Dim dicAutoPolicyFields As New Hashtable

    ''' <summary>
    ''' Adds every mapping once. Hashtable.Add throws ArgumentException on a repeated key, so a
    ''' label duplicated within one table would make construction fail. Each entry repeats its key
    ''' as FieldType.Name, and a size of 0 marks the non-string entries, whose length is never read.
    ''' </summary>
    Sub New()
        'client field mapping
        dicClientFields.Add("Client Name", New FieldType("Client Name", "applicantName", GetType(String), 100))
        dicClientFields.Add("Business Name", New FieldType("Business Name", "businessName", GetType(String), 100))
        dicClientFields.Add("Client Street Address", New FieldType("Client Street Address", "addressStreet", GetType(String), 60))
        dicClientFields.Add("Client City", New FieldType("Client City", "addressCity", GetType(String), 50))
        ' String sizes are maximum character counts enforced by ValidateValue; a 12-character
        ' state value is rejected here because this limit is 10.
        dicClientFields.Add("Client State", New FieldType("Client State", "addressState", GetType(String), 10))
        dicClientFields.Add("Client Zipcode", New FieldType("Client Zipcode", "addressZip", GetType(String), 10))
        dicClientFields.Add("Client Home Phone", New FieldType("Client Home Phone", "homePhone", GetType(String), 25))
        dicClientFields.Add("Client Work Phone", New FieldType("Client Work Phone", "workPhone", GetType(String), 25))
        dicClientFields.Add("Client Cell Phone", New FieldType("Client Cell Phone", "cellPhone", GetType(String), 25))
        dicClientFields.Add("Client Fax Number", New FieldType("Client Fax Number", "otherPhone", GetType(String), 25))
        dicClientFields.Add("Client Email Address", New FieldType("Client Email Address", "clientEmail", GetType(String), 200))
        dicClientFields.Add("Client First Name", New FieldType("Client First Name", "lname1", GetType(String), 50))
        dicClientFields.Add("Client Last Name", New FieldType("Client Last Name", "fname1", GetType(String), 50))

        'policy field mapping
        dicPolicyFields.Add("Policy Type", New FieldType("Policy Type", "policyType", GetType(String), 20))
        ' Policy Number allows up to 256 characters, the widest string limit in these tables,
        ' shared only with the driver licence entries.
        dicPolicyFields.Add("Policy Number", New FieldType("Policy Number", "policyNum", GetType(String), 256))
        dicPolicyFields.Add("Policy Status", New FieldType("Policy Status", "quoteStatus", GetType(String), 10))
        ' Date entries are checked for convertibility and for the fixed range in ValidateValue,
        ' never for length.
        dicPolicyFields.Add("Policy Effective Date", New FieldType("Policy Effective Date", "policyEffDate", GetType(Date), 0))
        dicPolicyFields.Add("Policy Expiration Date", New FieldType("Policy Expiration Date", "policyExpDate", GetType(Date), 0))
        dicPolicyFields.Add("Policy Term", New FieldType("Policy Term", "policyTerm", GetType(String), 20))
        ' Double entries are only checked for parsability with NumberStyles.Any, so a value such
        ' as "1,250.00" is accepted.
        dicPolicyFields.Add("Policy Premium", New FieldType("Policy Premium", "premium", GetType(Double), 0))
        dicPolicyFields.Add("Policy Agency Fee", New FieldType("Policy Agency Fee", "agencyFee", GetType(Double), 0))
        dicPolicyFields.Add("Policy Company Fee", New FieldType("Policy Company Fee", "companyFee", GetType(Double), 0))
        dicPolicyFields.Add("Policy Commission", New FieldType("Policy Commission", "agencyCommission", GetType(Double), 0))
        dicPolicyFields.Add("Agent Commission", New FieldType("Agent Commission", "agentCommission", GetType(Double), 0))
        dicPolicyFields.Add("Policy Down Payment", New FieldType("Policy Down Payment", "downPayment", GetType(Double), 0))
        dicPolicyFields.Add("Policy Monthly Payment", New FieldType("Policy Monthly Payment", "monthlyPayment", GetType(Double), 0))
        dicPolicyFields.Add("Second Agent Commission", New FieldType("Second Agent Commission", "agentCommission2", GetType(Double), 0))
        dicPolicyFields.Add("Policy Cancellation Date", New FieldType("Policy Cancellation Date", "polCanDate", GetType(Date), 0))
        dicPolicyFields.Add("Policy Unearned Commission", New FieldType("Policy Unearned Commission", "uec", GetType(Double), 0))
        dicPolicyFields.Add("Policy Sale Date", New FieldType("Policy Sale Date", "sellDate", GetType(Date), 0))
        dicPolicyFields.Add("Policy File Number", New FieldType("Policy File Number", "fileNum", GetType(String), 50))
        dicPolicyFields.Add("Policy Coverage Summary", New FieldType("Policy Coverage Summary", "Coverage", GetType(String), 255))
        dicPolicyFields.Add("Policy Referral Source", New FieldType("Policy Referral Source", "DnPayType", GetType(String), 255))

        'agent fields
        dicAgentFields.Add("Agent Name", New FieldType("Agent Name", "agentName", GetType(String), 20))
        ' Agent limits are narrower than the client ones, e.g. the street address is capped at 50
        ' characters and the city at 20, so the same text can pass as a client field and fail as
        ' an agent field.
        dicAgentFields.Add("Agent Street Address", New FieldType("Agent Street Address", "agentAddressLine1", GetType(String), 50))
        dicAgentFields.Add("Agent City", New FieldType("Agent City", "agentAddressCity", GetType(String), 20))
        dicAgentFields.Add("Agent State", New FieldType("Agent State", "agentAddressState", GetType(String), 10))
        dicAgentFields.Add("Agent Zipcode", New FieldType("Agent Zipcode", "agentAddressZip", GetType(String), 10))
        dicAgentFields.Add("Agent Phone Number", New FieldType("Agent Phone Number", "agentPhone1", GetType(String), 15))
        dicAgentFields.Add("Agent Notes", New FieldType("Agent Notes", "agentNotes", GetType(String), 255))
        dicAgentFields.Add("Agent email", New FieldType("Agent email", "email", GetType(String), 100))

        'company fields
        dicCompanyFields.Add("Company Name", New FieldType("Company Name", "coName", GetType(String), 50))
        dicCompanyFields.Add("Company Street Address", New FieldType("Company Street Address", "coAddressLine1", GetType(String), 50))
        dicCompanyFields.Add("Company Street Address 2", New FieldType("Company Street Address 2", "coAddressLine2", GetType(String), 50))
        dicCompanyFields.Add("Company City", New FieldType("Company City", "coAddressCity", GetType(String), 50))
        dicCompanyFields.Add("Company State", New FieldType("Company State", "coAddressState", GetType(String), 10))
        dicCompanyFields.Add("Company Zipcode", New FieldType("Company Zipcode", "coAddressZip", GetType(String), 10))
        dicCompanyFields.Add("Company Phone Number", New FieldType("Company Phone Number", "coPhone1", GetType(String), 20))
        dicCompanyFields.Add("Company Fax Number", New FieldType("Company Fax Number", "coFax", GetType(String), 20))
        ' Commission percent is a Double, so it is parsed rather than length-checked; "12.5"
        ' passes, and the size of 0 is ignored.
        dicCompanyFields.Add("Company Commission Percent", New FieldType("Company Commission Percent", "commissionPercent", GetType(Double), 0))
        dicCompanyFields.Add("Company Contact Person", New FieldType("Company Contact Person", "coContact", GetType(String), 25))
        dicCompanyFields.Add("Company Agency Code", New FieldType("Company Agency Code", "agencyCode", GetType(String), 50))
        dicCompanyFields.Add("Company Notes", New FieldType("Company Notes", "companyNote", GetType(String), 100))

        ' Integer entries such as the counts go through the Integer.Parse branch of ValidateValue.
        dicAutoPolicyFields.Add("Number of Drivers", New FieldType("Number of Drivers", "numDrivers", GetType(Integer), 0))

        dicAutoPolicyFields.Add("Number of Cars", New FieldType("Number of Cars", "numVeh", GetType(Integer), 0))

        '1st - 6th Insured Field Mapping --
        dicAutoPolicyFields.Add("Primary Insured's Date of Birth", New FieldType("Primary Insured's Date of Birth", "dob1", GetType(Date), 0))

        dicAutoPolicyFields.Add("Primary Insured's Gender", New FieldType("Primary Insured's Gender", "gender1", GetType(String), 6))

        dicAutoPolicyFields.Add("Primary Insured's Marital Status", New FieldType("Primary Insured's Marital Status", "married1", GetType(String), 10))

        dicAutoPolicyFields.Add("Primary Insured's DL#", New FieldType("Primary Insured's DL#", "dl1", GetType(String), 256))

        ' Name entries start at the second slot. The suffix-1 name fields lname1 and fname1 appear
        ' only in the client table, under its First Name and Last Name labels.
        dicAutoPolicyFields.Add("Second Insured's First Name", New FieldType("Second Insured's First Name", "lname2", GetType(String), 50))

        dicAutoPolicyFields.Add("Second Insured's Last Name", New FieldType("Second Insured's Last Name", "fname2", GetType(String), 50))

        dicAutoPolicyFields.Add("Second Insured's Date of Birth", New FieldType("Second Insured's Date of Birth", "dob2", GetType(Date), 0))

        dicAutoPolicyFields.Add("Second Insured's Gender", New FieldType("Second Insured's Gender", "gender2", GetType(String), 6))

        dicAutoPolicyFields.Add("Second Insured's Marital Status", New FieldType("Second Insured's Marital Status", "married2", GetType(String), 10))

        dicAutoPolicyFields.Add("Second Insured's DL#", New FieldType("Second Insured's DL#", "dl2", GetType(String), 256))

        dicAutoPolicyFields.Add("Third Insured's First Name", New FieldType("Third Insured's First Name", "lname3", GetType(String), 50))

        dicAutoPolicyFields.Add("Third Insured's Last Name", New FieldType("Third Insured's Last Name", "fname3", GetType(String), 50))

        dicAutoPolicyFields.Add("Third Insured's Date of Birth", New FieldType("Third Insured's Date of Birth", "dob3", GetType(Date), 0))

        dicAutoPolicyFields.Add("Third Insured's Gender", New FieldType("Third Insured's Gender", "gender3", GetType(String), 6))

        dicAutoPolicyFields.Add("Third Insured's Marital Status", New FieldType("Third Insured's Marital Status", "married3", GetType(String), 10))

        dicAutoPolicyFields.Add("Third Insured's DL#", New FieldType("Third Insured's DL#", "dl3", GetType(String), 256))

        dicAutoPolicyFields.Add("Fourth Insured's First Name", New FieldType("Fourth Insured's First Name", "lname4", GetType(String), 50))

        dicAutoPolicyFields.Add("Fourth Insured's Last Name", New FieldType("Fourth Insured's Last Name", "fname4", GetType(String), 50))

        dicAutoPolicyFields.Add("Fourth Insured's Date of Birth", New FieldType("Fourth Insured's Date of Birth", "dob4", GetType(Date), 0))

        dicAutoPolicyFields.Add("Fourth Insured's Gender", New FieldType("Fourth Insured's Gender", "gender4", GetType(String), 6))

        dicAutoPolicyFields.Add("Fourth Insured's Marital Status", New FieldType("Fourth Insured's Marital Status", "married4", GetType(String), 10))

        dicAutoPolicyFields.Add("Fourth Insured's DL#", New FieldType("Fourth Insured's DL#", "dl4", GetType(String), 256))

        dicAutoPolicyFields.Add("Fifth Insured's First Name", New FieldType("Fifth Insured's First Name", "lname5", GetType(String), 50))

        dicAutoPolicyFields.Add("Fifth Insured's Last Name", New FieldType("Fifth Insured's Last Name", "fname5", GetType(String), 50))

        dicAutoPolicyFields.Add("Fifth Insured's Date of Birth", New FieldType("Fifth Insured's Date of Birth", "dob5", GetType(Date), 0))

        dicAutoPolicyFields.Add("Fifth Insured's Gender", New FieldType("Fifth Insured's Gender", "gender5", GetType(String), 6))

        dicAutoPolicyFields.Add("Fifth Insured's Marital Status", New FieldType("Fifth Insured's Marital Status", "married5", GetType(String), 10))

        dicAutoPolicyFields.Add("Fifth Insured's DL#", New FieldType("Fifth Insured's DL#", "dl5", GetType(String), 256))

        dicAutoPolicyFields.Add("Sixth Insured's First Name", New FieldType("Sixth Insured's First Name", "lname6", GetType(String), 50))

        dicAutoPolicyFields.Add("Sixth Insured's Last Name", New FieldType("Sixth Insured's Last Name", "fname6", GetType(String), 50))

        dicAutoPolicyFields.Add("Sixth Insured's Date of Birth", New FieldType("Sixth Insured's Date of Birth", "dob6", GetType(Date), 0))

        dicAutoPolicyFields.Add("Sixth Insured's Gender", New FieldType("Sixth Insured's Gender", "gender6", GetType(String), 6))

        dicAutoPolicyFields.Add("Sixth Insured's Marital Status", New FieldType("Sixth Insured's Marital Status", "married6", GetType(String), 10))

        dicAutoPolicyFields.Add("Sixth Insured's DL#", New FieldType("Sixth Insured's DL#", "dl6", GetType(String), 256))

        '-- COVERAGES' --
        dicAutoPolicyFields.Add("Bodily Injury", New FieldType("Bodily Injury", "bodily", GetType(String), 10))

        ' Coverage limits are held as strings of at most 10 characters, so they are
        ' length-checked, not parsed as numbers.
        dicAutoPolicyFields.Add("Property Damage", New FieldType("Property Damage", "property", GetType(String), 10))

        dicAutoPolicyFields.Add("Medical", New FieldType("Medical", "medical", GetType(String), 10))

        dicAutoPolicyFields.Add("Personal Injury Protection", New FieldType("Personal Injury Protection", "pip", GetType(String), 10))

        dicAutoPolicyFields.Add("Uninsured Bodily Injry", New FieldType("Uninsured Bodily Injry", "unbi", GetType(String), 10))

        dicAutoPolicyFields.Add("Uninsured Property", New FieldType("Uninsured Property", "unpd", GetType(String), 10))

        dicAutoPolicyFields.Add("Underinsured Bodily Injry", New FieldType("Underinsured Bodily Injry", "uimbi", GetType(String), 10))

        dicAutoPolicyFields.Add("Underinsured Property", New FieldType("Underinsured Property", "uimpd", GetType(String), 10))

        'Car 1st-6th Mapping Fields --
        dicAutoPolicyFields.Add("First Car's Year", New FieldType("First Car's Year", "year1", GetType(String), 4))

        ' The year entry just before this is a String capped at 4 characters, so it is
        ' length-checked only: "2015" passes and "20150" fails.
        dicAutoPolicyFields.Add("First Car's Make", New FieldType("First Car's Make", "make1", GetType(String), 20))

        dicAutoPolicyFields.Add("First Car's Model", New FieldType("First Car's Model", "model1", GetType(String), 40))

        dicAutoPolicyFields.Add("First Car's VIN", New FieldType("First Car's VIN", "vin1", GetType(String), 20))

        dicAutoPolicyFields.Add("First Car's Comp Ded", New FieldType("First Car's Comp Ded", "comp1", GetType(String), 10))

        dicAutoPolicyFields.Add("First Car's Coll Ded", New FieldType("First Car's Coll Ded", "coll1", GetType(String), 10))

        dicAutoPolicyFields.Add("First Car's Rental Limit", New FieldType("First Car's Rental Limit", "rent1", GetType(String), 10))

        dicAutoPolicyFields.Add("First Car's Towing Limit", New FieldType("First Car's Towing Limit", "tow1", GetType(String), 10))

        dicAutoPolicyFields.Add("Second Car's Year", New FieldType("Second Car's Year", "year2", GetType(String), 4))

        dicAutoPolicyFields.Add("Second Car's Make", New FieldType("Second Car's Make", "make2", GetType(String), 20))

        dicAutoPolicyFields.Add("Second Car's Model", New FieldType("Second Car's Model", "model2", GetType(String), 40))

        dicAutoPolicyFields.Add("Second Car's VIN", New FieldType("Second Car's VIN", "vin2", GetType(String), 20))

        dicAutoPolicyFields.Add("Second Car's Comp Ded", New FieldType("Second Car's Comp Ded", "comp2", GetType(String), 10))

        dicAutoPolicyFields.Add("Second Car's Coll Ded", New FieldType("Second Car's Coll Ded", "coll2", GetType(String), 10))

        dicAutoPolicyFields.Add("Second Car's Rental Limit", New FieldType("Second Car's Rental Limit", "rent2", GetType(String), 10))

        dicAutoPolicyFields.Add("Second Car's Towing Limit", New FieldType("Second Car's Towing Limit", "tow2", GetType(String), 10))

        dicAutoPolicyFields.Add("Third Car's Year", New FieldType("Third Car's Year", "year3", GetType(String), 4))

        dicAutoPolicyFields.Add("Third Car's Make", New FieldType("Third Car's Make", "make3", GetType(String), 20))

        dicAutoPolicyFields.Add("Third Car's Model", New FieldType("Third Car's Model", "model3", GetType(String), 40))

        dicAutoPolicyFields.Add("Third Car's VIN", New FieldType("Third Car's VIN", "vin3", GetType(String), 20))

        dicAutoPolicyFields.Add("Third Car's Comp Ded", New FieldType("Third Car's Comp Ded", "comp3", GetType(String), 10))

        dicAutoPolicyFields.Add("Third Car's Coll Ded", New FieldType("Third Car's Coll Ded", "coll3", GetType(String), 10))

        dicAutoPolicyFields.Add("Third Car's Rental Limit", New FieldType("Third Car's Rental Limit", "rent3", GetType(String), 10))

        dicAutoPolicyFields.Add("Third Car's Towing Limit", New FieldType("Third Car's Towing Limit", "tow3", GetType(String), 10))

        dicAutoPolicyFields.Add("Fourth Car's Year", New FieldType("Fourth Car's Year", "year4", GetType(String), 4))

        dicAutoPolicyFields.Add("Fourth Car's Make", New FieldType("Fourth Car's Make", "make4", GetType(String), 20))

        dicAutoPolicyFields.Add("Fourth Car's Model", New FieldType("Fourth Car's Model", "model4", GetType(String), 40))

        dicAutoPolicyFields.Add("Fourth Car's VIN", New FieldType("Fourth Car's VIN", "vin4", GetType(String), 20))

        dicAutoPolicyFields.Add("Fourth Car's Comp Ded", New FieldType("Fourth Car's Comp Ded", "comp4", GetType(String), 10))

        dicAutoPolicyFields.Add("Fourth Car's Coll Ded", New FieldType("Fourth Car's Coll Ded", "coll4", GetType(String), 10))

        dicAutoPolicyFields.Add("Fourth Car's Rental Limit", New FieldType("Fourth Car's Rental Limit", "rent4", GetType(String), 10))

        dicAutoPolicyFields.Add("Fourth Car's Towing Limit", New FieldType("Fourth Car's Towing Limit", "tow4", GetType(String), 10))

        dicAutoPolicyFields.Add("Fifth Car's Year", New FieldType("Fifth Car's Year", "year5", GetType(String), 4))

        dicAutoPolicyFields.Add("Fifth Car's Make", New FieldType("Fifth Car's Make", "make5", GetType(String), 20))

        dicAutoPolicyFields.Add("Fifth Car's Model", New FieldType("Fifth Car's Model", "model5", GetType(String), 40))

        dicAutoPolicyFields.Add("Fifth Car's VIN", New FieldType("Fifth Car's VIN", "vin5", GetType(String), 20))

        dicAutoPolicyFields.Add("Fifth Car's Comp Ded", New FieldType("Fifth Car's Comp Ded", "comp5", GetType(String), 10))

        dicAutoPolicyFields.Add("Fifth Car's Coll Ded", New FieldType("Fifth Car's Coll Ded", "coll5", GetType(String), 10))

        dicAutoPolicyFields.Add("Fifth Car's Rental Limit", New FieldType("Fifth Car's Rental Limit", "rent5", GetType(String), 10))

        dicAutoPolicyFields.Add("Fifth Car's Towing Limit", New FieldType("Fifth Car's Towing Limit", "tow5", GetType(String), 10))

        dicAutoPolicyFields.Add("Sixth Car's Year", New FieldType("Sixth Car's Year", "year6", GetType(String), 4))

        dicAutoPolicyFields.Add("Sixth Car's Make", New FieldType("Sixth Car's Make", "make6", GetType(String), 20))

        dicAutoPolicyFields.Add("Sixth Car's Model", New FieldType("Sixth Car's Model", "model6", GetType(String), 40))

        dicAutoPolicyFields.Add("Sixth Car's VIN", New FieldType("Sixth Car's VIN", "vin6", GetType(String), 20))

        dicAutoPolicyFields.Add("Sixth Car's Comp Ded", New FieldType("Sixth Car's Comp Ded", "comp6", GetType(String), 10))

        dicAutoPolicyFields.Add("Sixth Car's Coll Ded", New FieldType("Sixth Car's Coll Ded", "coll6", GetType(String), 10))

        dicAutoPolicyFields.Add("Sixth Car's Rental Limit", New FieldType("Sixth Car's Rental Limit", "rent6", GetType(String), 10))

        dicAutoPolicyFields.Add("Sixth Car's Towing Limit", New FieldType("Sixth Car's Towing Limit", "tow6", GetType(String), 10))

    End Sub

    ''' <summary>
    ''' Returns the chosen table's labels as a new array copied from the Hashtable keys. Their order
    ''' follows the Hashtable's internal buckets, not the order they were added in the constructor,
    ''' so a caller wanting a stable order must sort. Any typ outside the five handled cases returns
    ''' Nothing.
    ''' </summary>
    Function GetIPFieldsList(ByVal typ As MapFieldType) As String()
        Dim lstFields As String() = Nothing

        Select Case typ
            Case MapFieldType.Client
                ReDim lstFields(dicClientFields.Keys.Count)
                dicClientFields.Keys.CopyTo(lstFields, 0)
            Case MapFieldType.Policy
                ReDim lstFields(dicPolicyFields.Keys.Count)
                dicPolicyFields.Keys.CopyTo(lstFields, 0)
            Case MapFieldType.Agent
                ReDim lstFields(dicAgentFields.Keys.Count)
                dicAgentFields.Keys.CopyTo(lstFields, 0)
            Case MapFieldType.Company
                ReDim lstFields(dicCompanyFields.Keys.Count)
                dicCompanyFields.Keys.CopyTo(lstFields, 0)
            Case MapFieldType.Auto
                ReDim lstFields(dicAutoPolicyFields.Keys.Count)
                dicAutoPolicyFields.Keys.CopyTo(lstFields, 0)

        End Select
        Return lstFields
    End Function

    ''' <summary>
    ''' Resolves a label to its target field name in the table chosen by typ. The indexer returns an
    ''' Object, so .FieldName is resolved by late binding. A label missing from that table gives
    ''' Nothing, and reading FieldName on it raises NullReferenceException. A typ outside the five
    ''' cases returns String.Empty.
    ''' </summary>
    Function GetIPFieldName(ByVal key As String, ByVal typ As MapFieldType) As String
        Select Case typ
            Case MapFieldType.Client
                Return dicClientFields(key).FieldName
            Case MapFieldType.Policy
                Return dicPolicyFields(key).FieldName
            Case MapFieldType.Agent
                Return dicAgentFields(key).FieldName
            Case MapFieldType.Company
                Return dicCompanyFields(key).FieldName
            Case MapFieldType.Auto
                Return dicAutoPolicyFields(key).FieldName
            Case Else
                Return String.Empty
        End Select
    End Function

    ''' <summary>
    ''' Checks one value against the FieldType mapped to key in the chosen table. It never returns
    ''' False: it returns True on success and throws an Exception on any failed check. Each message
    ''' names the key, the value and rowIndex so the caller can report the row. Parsed results are
    ''' discarded, so any conversion is left to the caller.
    ''' </summary>
    Function ValidateValue(ByVal key As String, ByVal typ As MapFieldType, ByVal value As Object, rowIndex As Integer) As Boolean
        ' Stays Nothing when typ matches no case or the key is absent, because the Hashtable
        ' indexer returns Nothing for a missing key. That case reaches the invalid-mapping
        ' exception at the end.
        Dim o As FieldType = Nothing
        Select Case typ
            Case MapFieldType.Client
                o = dicClientFields(key)
            Case MapFieldType.Policy
                o = dicPolicyFields(key)
            Case MapFieldType.Agent
                o = dicAgentFields(key)
            Case MapFieldType.Company
                o = dicCompanyFields(key)
            Case MapFieldType.Auto
                o = dicAutoPolicyFields(key)
        End Select
        If (Not o Is Nothing) Then
            Dim tp As String
            ' The type is compared by its full name string, e.g. "System.String". A DataType
            ' outside the four checked types would fall through every branch and pass unchecked;
            ' the constructor assigns only those four.
            tp = o.DataType.ToString
            'run validations'

            If tp = GetType(String).ToString Then
                ' TryCast succeeds only when the value already is a String. Other values, such as
                ' a number, go to the conversion below.
                Dim s As String = TryCast(value, String)

                If s Is Nothing Then
                    'try cast
                    Try
                        ' CType follows Visual Basic conversion rules, so a Double 12345 becomes
                        ' "12345", five characters, and is then length-checked like any text.
                        s = CType(value, String)
                    Catch ex As Exception
                        Throw New Exception(String.Format("Unable to validate field {0} with value {1}. Failed typecast. Row {2}", key, value, rowIndex))
                    End Try
                End If
                ' The limit is inclusive: for Client State, with size 10, a 10-character value
                ' passes and an 11-character one throws.
                If s.Length > o.FieldSize Then
                    Throw New Exception(String.Format("Field contents are too long for field {0} with a value of {1}. Please limit this field to {2} characters. Row {3}", key, value, o.FieldSize, rowIndex))
                End If
            ElseIf tp = GetType(Double).ToString Then
                'try the cast
                Try
                    ' Only parsability is tested, and the Object is implicitly converted to a
                    ' String for the call. NumberStyles.Any allows surrounding white space, a
                    ' sign, parentheses, a decimal point, thousands separators, an exponent and
                    ' the current culture's currency symbol. Under an en-US culture "$1,250.00"
                    ' passes, while "abc" throws.
                    Double.Parse(value, Globalization.NumberStyles.Any)
                Catch ex As Exception
                    Throw New Exception(String.Format("Unable to convert field {0} with value {1} on row {2} to a type double.", key, value, rowIndex))
                End Try
            ElseIf tp = GetType(Date).ToString Then
                'need to try the cast'
                Dim d As DateTime
                ' Both bounds are inclusive because the check below uses strict comparisons:
                ' 1900-01-01 passes and 1899-12-31 throws.
                Dim mindate As New DateTime(1900, 1, 1)
                Dim maxdate As New DateTime(2079, 6, 6)
                Try
                    ' CType takes a Date value as it is and parses a string using the current
                    ' culture's date formats. When the conversion fails the code throws, so d is
                    ' always set by the time it reaches the range check.
                    d = CType(value, Date)
                Catch ex As Exception
                    Throw New Exception(String.Format("Unable to validate field {0} with value {1} of type {2}. Failed typecast. Row {3}", key, value, o.DataType.ToString, rowIndex))
                End Try
                If d < mindate OrElse d > maxdate Then
                    Throw New Exception(String.Format("Invalid date value specified for {0} with a value of {1:d}. Dates must be between {2:d} and {3:d}. Row {4}", key, d, mindate, maxdate, rowIndex))
                End If
            ElseIf tp = GetType(Integer).ToString Then
                Try
                    ' With NumberStyles.Any, Integer.Parse accepts "1,000" and "3.0", since a
                    ' decimal point followed only by zeros is allowed. It throws on "3.5" or on
                    ' values beyond the Int32 range, and each failure is rethrown with the row.
                    Integer.Parse(value, Globalization.NumberStyles.Any)
                Catch ex As Exception
                    Throw New Exception(String.Format("Unable to convert field {0} with value {1} of type {2}. Failed typecast. Row {3}", key, value, o.DataType.ToString, rowIndex))
                End Try
            End If

            ' Reached only when the branch for this type did not throw.
            Return True
        Else
            ' Thrown for an unmapped label or an unhandled typ, so an unknown column stops the
            ' import with its row number instead of being passed over.
            Throw New Exception(String.Format("Invalid field mapping. Key {0} / Value {1} / Row {2}", key, value, rowIndex))
        End If
    End Function

End Class

''' <summary>
''' Holds one mapping. Name is the label also used as the table key, and FieldName is the target
''' returned by GetIPFieldName. DataType selects the ValidateValue branch, and FieldSize is the
''' maximum length, read only for String entries. All four are public fields that any holder of the
''' instance can change.
''' </summary>
Public Class FieldType

    Public Name, FieldName As String
    Public DataType As Type
    Public FieldSize As Integer

    ''' <summary>
    ''' Copies the four arguments without checking them. A size of 0 on a String entry would make
    ''' every non-empty value fail the length check.
    ''' </summary>
    Sub New(ByVal pName As String, ByVal pFieldName As String, ByVal pFieldType As Type, ByVal pSize As Integer)
        Name = pName
        FieldName = pFieldName
        DataType = pFieldType
        FieldSize = pSize
    End Sub

End Class
