' Keeps a table of numbered driving violation codes that is loaded on first use, and answers
' lookups by number, by description and by state flag. Every public lookup first calls
' IsInitialized and, when it returns False, calls Init, which fills the shared SortedDictionary
' once under _InitLock. After that, all reads go to that one dictionary. GetFlagByState turns a
' state abbreviation or name into a ViolationCodesFlag. GetAllViolationCodes and
' GetViolationCodeByDescription use that flag to choose a number range: 501–1000 for CA, 1–142 for
' CO and the fallback, and no filter for ALL. The CO flag also brings in the separate Defective
' Vehicle code for number 4.
Imports PRISATROInsuranceAU


Public Module ViolationCodes
    ''' <summary>
    ''' Shared cache of every code, keyed by the same integer passed as the code's Number. It stays
    ''' Nothing until Init runs. Because it is a SortedDictionary, its Values enumerate in ascending
    ''' number order, and that order decides which entry FirstOrDefault finds first.
    ''' </summary>
    Private _Items As SortedDictionary(Of Integer, ViolationCode)
    ''' <summary>
    ''' GetFlagByState compares these upper-case tokens with the upper-cased state text, so "ca",
    ''' "Ca" and "CA" all match.
    ''' </summary>
    Private Const flagCA As String = "CA"
    Private Const flagCO As String = "CO"
    Private Const flagALL As String = "ALL"
    ''' <summary>
    ''' Key of the entry that the CO flag relabels or shadows with CO_ViolationCode. The searches
    ''' below compare against the literal 4, so this value and those literals must change together.
    ''' </summary>
    Private Const CO_Key As Integer = 4
    ''' <summary>
    ''' Number range used for the CA flag, inclusive at both ends. Init adds no entries between 501
    ''' and 1000, so with the table as shown, CA queries produce an empty array or Nothing.
    ''' </summary>
    Private Const CALowBound As Integer = 501
    Private Const CAHighBound As Integer = 1000
    ''' <summary>
    ''' Range used for the CO flag. It spans exactly the 142 entries Init adds, and the fallback
    ''' branches repeat the same range with a literal lower bound of 1.
    ''' </summary>
    Private Const NonCALowBound As Integer = 1
    Private Const NonCAHighBound As Integer = 142
    ''' <summary>
    ''' Returned by CO description lookups. It carries Number 4 like the dictionary's DWAI entry,
    ''' but it is a separate instance that is never added to _Items.
    ''' </summary>
    Private CO_ViolationCode As New ViolationCode(4, "Defective Vehicle", "Defective Vehicle")
    ''' <summary>
    ''' Set to True only after every entry has been added, so a reader that sees True inside the
    ''' lock also sees a fully filled dictionary.
    ''' </summary>
    Private _isUnsafeInitialized As Boolean = False
    ''' <summary>
    ''' Guards both the flag and the filling of _Items. IsInitialized and Init lock this same
    ''' object.
    ''' </summary>
    Private _InitLock As New Object

    ''' <summary>
    ''' NONE is what GetFlagByState returns for a state it does not recognize. Both filtering
    ''' functions handle NONE, and any other integer cast to this enum, in their Case Else branch.
    ''' </summary>
    Public Enum ViolationCodesFlag As Integer
        CA = 0
        CO = 1
        ALL = 2
        NONE = 3
    End Enum

    ''' <summary>
    ''' Fills _Items once. The flag is checked again inside the lock because two callers can both
    ''' get False from IsInitialized before either enters. The second caller then finds True and
    ''' skips the fill, which matters because SortedDictionary.Add throws ArgumentException on a
    ''' duplicate key.
    ''' </summary>
    Private Sub Init()
        SyncLock _InitLock
            If Not _isUnsafeInitialized Then
                'Purpose: Provide clickable or pre-determined suggested list of driving violations.
                _Items = New SortedDictionary(Of Integer, ViolationCode)
                ' Each entry's key equals the Number given to its ViolationCode, so
                ' GetViolationCodeByNumber (which looks up by key) and the range filters (which
                ' test Number) agree. Both descriptions are searched, so spelling variants such as
                ' "Accident, At-Fault" and "Accident, At Fault" both find 13.
                _Items.Add(1, New ViolationCode(1, "Consuming Alcohol While Driving", "Consuming Alcohol While Driving"))
                _Items.Add(2, New ViolationCode(2, "Driving School Bus While Intoxicated", "Driving School Bus While Intoxicated"))
                _Items.Add(3, New ViolationCode(3, "DUI Alcohol/Liquor", "DUI Alcohol/Liquor"))
                ' Added with the CO_Key constant rather than a literal. Its descriptions are the
                ' ones the CO branch of GetAllViolationCodes overwrites with CO_ViolationCode's.
                _Items.Add(CO_Key, New ViolationCode(4, "DWAI", "DWAI"))
                _Items.Add(5, New ViolationCode(5, "DWI", "DWI"))
                _Items.Add(6, New ViolationCode(6, "Educational Program Required (ARD)", "Education Program Required (ARD)"))
                _Items.Add(7, New ViolationCode(7, "Illegal Transportation of Alcohol", "Illegal Transportation of Alcohol"))
                _Items.Add(8, New ViolationCode(8, "Implied Consent/Refuse Breath Test", "Implied Consent/Refuse Breath Test"))
                _Items.Add(9, New ViolationCode(9, "Open Container Violation", "Open Container Violation"))
                _Items.Add(10, New ViolationCode(10, "OWI", "OWI"))
                _Items.Add(11, New ViolationCode(11, "Violation of Liquor Law", "Violation of Liquor Law"))
                _Items.Add(12, New ViolationCode(12, "Accident, with Pedestrian", "Accident, with Pedestrian"))
                _Items.Add(13, New ViolationCode(13, "Accident, At-Fault", "Accident, At Fault"))
                _Items.Add(14, New ViolationCode(14, "Homicide with a Motor Vehicle", "Homicide with a Motor Vehicle"))
                _Items.Add(15, New ViolationCode(15, "Vehicular Manslaughter", "Vehicular Manslaughter"))
                _Items.Add(16, New ViolationCode(16, "DUI Drugs/Opiates", "DUI Drugs/Opiates"))
                _Items.Add(17, New ViolationCode(17, "Possession of Controlled Substance", "Possession of Controlled Substance"))
                _Items.Add(18, New ViolationCode(18, "Light Violations (Head, Tail, etc...)", "Light Violations (Head, Tail, etc.)"))
                _Items.Add(19, New ViolationCode(19, "Motorcycle Equipment Violation", "Motorcycle Equipment Violation"))
                _Items.Add(20, New ViolationCode(20, "Operating with Defective Equipment", "Operating with Defective Equipment"))
                _Items.Add(21, New ViolationCode(21, "Overheight Vehicle", "Overheight Vehicle"))
                _Items.Add(22, New ViolationCode(22, "Overlength Vehicle", "Overlength Vehicle"))
                _Items.Add(23, New ViolationCode(23, "Changing Lanes when Unsafe", "Changed Lanes when Unsafe"))
                _Items.Add(24, New ViolationCode(24, "Crossing Center Median", "Crossing Center Median"))
                _Items.Add(25, New ViolationCode(25, "Crossing Divided Highway", "Crossing Divided Highway"))
                _Items.Add(26, New ViolationCode(26, "Crossing Yellow Line", "Crossing Yellow Line"))
                _Items.Add(27, New ViolationCode(27, "Disregard No Passing Zone", "Disregard No Passing Zone"))
                _Items.Add(28, New ViolationCode(28, "Driving on Left Side of Roadway", "Driving on Left Side of Roadway"))
                _Items.Add(29, New ViolationCode(29, "Driving on Shoulder", "Driving on Shoulder"))
                _Items.Add(30, New ViolationCode(30, "Driving on Sidewalk or Parkway", "Driving on Sidewalk or Parkway"))
                _Items.Add(31, New ViolationCode(31, "Failure to Keep Right", "Failure to Keep Right"))
                _Items.Add(32, New ViolationCode(32, "Illegal Pass on Right", "Illegal Pass on Right"))
                _Items.Add(33, New ViolationCode(33, "Improper Merging Into Traffic", "Improper Merging into Traffic"))
                _Items.Add(34, New ViolationCode(34, "Improper Passing", "Improper Passing"))
                _Items.Add(35, New ViolationCode(35, "Improper Passing of a School Bus", "Improper Passing of School Bus"))
                _Items.Add(36, New ViolationCode(36, "Improper Use of Lane", "Improper Use of Lane"))
                _Items.Add(37, New ViolationCode(37, "Operating Where Prohibited", "Operating Where Prohibited"))
                _Items.Add(38, New ViolationCode(38, "Allow Unlicensed Driver to Drive", "Allow Unlicensed Driver to Drive"))
                _Items.Add(39, New ViolationCode(39, "Display Altered/Counterfeit DL", "Display Alternate/Counterfeit DL"))
                _Items.Add(40, New ViolationCode(40, "Display Another Person's Dlip", "Display Another Person's DL"))
                _Items.Add(41, New ViolationCode(41, "Driving While Suspended or Revoked", "Driving while Suspended/Revoked"))
                _Items.Add(42, New ViolationCode(42, "Driving With an Expired License", "Driving with an Expired License"))
                _Items.Add(43, New ViolationCode(43, "Driving Without a License or Permit", "Driving without License or Permit"))
                _Items.Add(44, New ViolationCode(44, "Duplicate Drivers License", "Duplicate Driver's License"))
                _Items.Add(45, New ViolationCode(45, "Failure to Display DL", "Failure to Display Driver's License"))
                _Items.Add(46, New ViolationCode(46, "False License or Registration", "False License or Registration"))
                _Items.Add(47, New ViolationCode(47, "Loaned DL to Another Person", "Loaned DL to Another Person"))
                _Items.Add(48, New ViolationCode(48, "No Chauffeurs License", "No Chauffeur's License"))
                _Items.Add(49, New ViolationCode(49, "No Drivers License", "No Driver's License"))
                _Items.Add(50, New ViolationCode(50, "No Motorcycle Qualification", "No Motorcycle Qualification"))
                _Items.Add(51, New ViolationCode(51, "Obtaining License by Misrepresenting", "Obtaining License by Misrepresentation"))
                _Items.Add(52, New ViolationCode(52, "Operating During Life Suspension", "Operating during Life Suspension"))
                _Items.Add(53, New ViolationCode(53, "Operating Out of Class", "Operating Out of Class"))
                _Items.Add(54, New ViolationCode(54, "Suspension (Chargeable)", "Suspension (Chargeable)"))
                _Items.Add(55, New ViolationCode(55, "Violation of DL Restriction", "Violate Driver's License Restriction"))
                _Items.Add(56, New ViolationCode(56, "Violation of Instruction Permit", "Violation of Instruction Permit"))
                _Items.Add(57, New ViolationCode(57, "Driving at Night Without Lights", "Driving at Night without Lights"))
                _Items.Add(58, New ViolationCode(58, "Failure to Dim Headlights", "Failure to Dim Headlights"))
                _Items.Add(59, New ViolationCode(59, "Accident, Not At-Fault", "Accident, Not-at-Fault"))
                _Items.Add(60, New ViolationCode(60, "Disobey Police Order", "Disobey Police Order"))
                _Items.Add(61, New ViolationCode(61, "Eluding Police/Evading Arrest", "Eluding Police/Evading Arrest"))
                _Items.Add(62, New ViolationCode(62, "Avoiding Traffic-Control Device", "Avoiding Traffic-Control Device"))
                _Items.Add(63, New ViolationCode(63, "Failure to Give Stop or Turn Signal", "Fail to Give Stop or Turn Signal"))
                _Items.Add(64, New ViolationCode(64, "Failure to Stop for Approaching Train", "Fail to Stop for Approaching Train"))
                _Items.Add(65, New ViolationCode(65, "Failure to Stop for Railroad Crossing", "Fail to Stop for Railroad Crossing"))
                _Items.Add(66, New ViolationCode(66, "Failure to Stop for Red Light", "Fail to Stop for Red Light"))
                _Items.Add(67, New ViolationCode(67, "Failure to Stop for Stop Sign", "Fail to Stop for Stop Sign"))
                _Items.Add(68, New ViolationCode(68, "Failure to Yield (Pedestrian)", "Fail to Yield (Pedestrian)"))
                _Items.Add(69, New ViolationCode(69, "Failure to Yield Right of Way", "Fail to Yield Right of Way"))
                _Items.Add(70, New ViolationCode(70, "Failure to Yield to Emergency Vehicle", "Fail to Yield to Emergency Vehicle"))
                _Items.Add(71, New ViolationCode(71, "Giving Improper Signal", "Giving Improper Signal"))
                _Items.Add(72, New ViolationCode(72, "Driving Too Fast for Conditions", "Driving Too Fast for Conditions"))
                _Items.Add(73, New ViolationCode(73, "Driving Too Slow for Conditions", "Driving Too Slow for Conditions"))
                _Items.Add(74, New ViolationCode(74, "Drv Under Minimum Speed Limit", "Driving Under Minimum Speed Limit"))
                _Items.Add(75, New ViolationCode(75, "Excessive Acceleration", "Excessive Acceleration"))
                _Items.Add(76, New ViolationCode(76, "Failure to Control Speed", "Fail to Control Speed"))
                _Items.Add(77, New ViolationCode(77, "Racing/Speed Contest", "Racing/Speed Contest"))
                _Items.Add(78, New ViolationCode(78, "Speeding", "Speeding"))
                _Items.Add(79, New ViolationCode(79, "Speeding in a School Zone", "Speeding in a School Zone"))
                _Items.Add(80, New ViolationCode(80, "Unsafe Speed", "Unsafe Speed"))
                _Items.Add(81, New ViolationCode(81, "Improper Start", "Improper Start"))
                _Items.Add(82, New ViolationCode(82, "Squealing or Screeching Tires", "Squealing or Screeching of Tires"))
                _Items.Add(83, New ViolationCode(83, "Unsafe Start,Park,Stop,Standing", "Unsafe Start,Park,Stop,Standing"))
                _Items.Add(84, New ViolationCode(84, "Improper Towing or Pushing of Vehicle", "Improper Towing or Pushing of Vehicle"))
                _Items.Add(85, New ViolationCode(85, "Turned Across Divided Section", "Turned Across Divided Section"))
                _Items.Add(86, New ViolationCode(86, "Turned When Unsafe", "Turned When Unsafe"))
                _Items.Add(87, New ViolationCode(87, "Drive Left of Center", "Driving Left of Center"))
                _Items.Add(88, New ViolationCode(88, "Driving on Wrong Side of Road", "Driving on Wrong Side of Road"))
                _Items.Add(89, New ViolationCode(89, "Driving Wrong Way on One-Way", "Driving Wrong Way on One-Way"))
                _Items.Add(90, New ViolationCode(90, "Wrong Direction Around Traffic Island", "Wrong Direction Around Traffic Island"))
                _Items.Add(91, New ViolationCode(91, "Wrong Direction Divided Street", "Wrong Direction Divided Street"))
                _Items.Add(92, New ViolationCode(92, "Aggravated Assault with an Auto", "Aggravated Assault with Auto"))
                _Items.Add(93, New ViolationCode(93, "All Other Moving Violations", "All Other Moving Violations"))
                _Items.Add(94, New ViolationCode(94, "All Other Non-Moving Violations", "All Other Non-Moving Violations"))
                _Items.Add(95, New ViolationCode(95, "Altered or Forged VIN", "Altered or Forged VIN"))
                _Items.Add(96, New ViolationCode(96, "Improperly Backing", "Backing Improperly"))
                _Items.Add(97, New ViolationCode(97, "Bus/Car Pool/ Hov - Lane Violation", "Bus/Car Pool/HOV Lane Violation"))
                _Items.Add(98, New ViolationCode(98, "Careless and Imprudent Driving", "Careless and Imprudent Driving"))
                _Items.Add(99, New ViolationCode(99, "Changing Driver in Moving Vehicle", "Changing Driver in Moving Vehicle"))
                _Items.Add(100, New ViolationCode(100, "Coasting with Gears Disengaged", "Coasting with Gears Disengaged"))
                _Items.Add(101, New ViolationCode(101, "Conviction of Insurance Fraud", "Conviction of Insurance Fraud"))
                _Items.Add(102, New ViolationCode(102, "Criminal Negligence", "Criminal Negligence"))
                _Items.Add(103, New ViolationCode(103, "Disregard of Safety", "Disregard of Safety"))
                _Items.Add(104, New ViolationCode(104, "Drivers View Obstructed", "Driver's View Obstructed"))
                _Items.Add(105, New ViolationCode(105, "Driving Over Fire Hose", "Driving over Fire Hose"))
                _Items.Add(106, New ViolationCode(106, "Driving Through Safety Zone", "Driving through Safety Zone"))
                _Items.Add(107, New ViolationCode(107, "Driving W/O Owners Consent", "Driving without Owner's Consent"))
                _Items.Add(108, New ViolationCode(108, "Failure to Control Vehicle", "Failure to Control Vehicle"))
                _Items.Add(109, New ViolationCode(109, "Failure to Exchange Info After Accident", "Failure to Exchange Info after Accident"))
                _Items.Add(110, New ViolationCode(110, "Failure to Pay Toll", "Failure to Pay Toll"))
                _Items.Add(111, New ViolationCode(111, "Failure to Wear Seat Belt", "Failure to Wear Seat Belt"))
                _Items.Add(112, New ViolationCode(112, "Failure of Duty", "Failure of Duty"))
                _Items.Add(113, New ViolationCode(113, "Failure to Sound Horn", "Failure to Sound Horn"))
                _Items.Add(114, New ViolationCode(114, "Felony Involving a Motor Vehicle", "Felony Involving a Motor Vehicle"))
                _Items.Add(115, New ViolationCode(115, "Following Improperly", "Following Improperly"))
                _Items.Add(116, New ViolationCode(116, "Following Too Close", "Following Too Close"))
                _Items.Add(117, New ViolationCode(117, "Impeding Traffic Movement", "Impeding Traffic Movement"))
                _Items.Add(118, New ViolationCode(118, "Improper Driving", "Improper Driving"))
                _Items.Add(119, New ViolationCode(119, "Improper Entering/Leaving Turnpike", "Improperly Entering/Exiting Turnpike"))
                _Items.Add(120, New ViolationCode(120, "Increase Speed While Being Passed", "Increase Speed while Being Passed"))
                _Items.Add(121, New ViolationCode(121, "Leave Vehicle With Engine Running", "Leave Vehicle with Engine Running"))
                _Items.Add(122, New ViolationCode(122, "Leaving Scene  /  Hit-and-Run", "Leaving Scene / Hit and Run"))
                _Items.Add(123, New ViolationCode(123, "Motor Vehicle Inspection Viol.", "Motor Vehicle Inspection Violation"))
                _Items.Add(124, New ViolationCode(124, "Negligent Collision", "Negligent Collision"))
                _Items.Add(125, New ViolationCode(125, "Negligent Driving", "Negligent Driving"))
                _Items.Add(126, New ViolationCode(126, "No Liability Insurance in Force", "No Liability Insurance in Force"))
                _Items.Add(127, New ViolationCode(127, "Parking on Roadway", "Parking on Roadway"))
                _Items.Add(128, New ViolationCode(128, "Prohibited U Turn", "Prohibited U-Turn"))
                _Items.Add(129, New ViolationCode(129, "Protective Head Gear Violation", "Protective Head Gear Violation"))
                _Items.Add(130, New ViolationCode(130, "Reckless Driving", "Reckless Driving"))
                _Items.Add(131, New ViolationCode(131, "Stealing Auto", "Stealing Auto"))
                _Items.Add(132, New ViolationCode(132, "Unrestrained Child", "Unrestrained Child"))
                _Items.Add(133, New ViolationCode(133, "Unsafe Operator", "Unsafe Operator"))
                _Items.Add(134, New ViolationCode(134, "Vehicle Emissions Suspension", "Vehicle Emissions Suspension"))
                _Items.Add(135, New ViolationCode(135, "Vehicular Injury", "Vehicular Injury"))
                _Items.Add(136, New ViolationCode(136, "Violating Safety Zone", "Violating Safety Zone"))
                _Items.Add(137, New ViolationCode(137, "Violation of Promise to Appear", "Violation of Promise to Appear"))
                _Items.Add(138, New ViolationCode(138, "Comprehensive Claim", "Comprehensive Claim"))
                _Items.Add(139, New ViolationCode(139, "Unlawful Operation of Vehicle", "Allow Unlawful Operation of Vehicle"))
                ' Description2 holds the short form, so a lookup for "um claim" under any flag
                ' except CA matches 140 through the second description.
                _Items.Add(140, New ViolationCode(140, "Uninsured Motorist Claim", "UM Claim"))
                _Items.Add(141, New ViolationCode(141, "Underinsured Motorist Claim", "UIM Claim"))
                _Items.Add(142, New ViolationCode(142, "Medical Payments Claim", "Med Pay Claim"))

                ' Set last so the flag never reports True while the dictionary is only partly
                ' filled. If an Add throws first, the flag stays False and the next call starts
                ' again with a fresh dictionary.
                _isUnsafeInitialized = True
            End If
        End SyncLock

    End Sub

    ''' <summary>
    ''' Returns the cached code whose dictionary key is the given number, loading the table first if
    ''' needed.
    ''' </summary>
    Public Function GetViolationCodeByNumber(ByVal violationNumber As Integer) As ViolationCode
        If Not IsInitialized() Then
            Init()
        End If
        ' The indexer throws KeyNotFoundException for a number that is not in the table, for
        ' example 0, 143 or 501, whereas the description lookups return Nothing when nothing
        ' matches.
        Return _Items(violationNumber)
    End Function
    ''' <summary>
    ''' Maps a state abbreviation or full name, in any letter case, to a flag. Only California and
    ''' Colorado are recognized, so "Texas" gives NONE.
    ''' </summary>
    Public Function GetFlagByState(ByVal state As String) As ViolationCodesFlag
        ' ToUpper uses the current culture. A Nothing state throws NullReferenceException here.
        Dim testFlag As String = state.ToUpper
        If testFlag = flagCA OrElse testFlag = "CALIFORNIA" Then
            Return ViolationCodesFlag.CA
        ElseIf testFlag = flagCO OrElse testFlag = "COLORADO" Then
            Return ViolationCodesFlag.CO
        Else
            ' In the filtering functions, NONE selects the general 1–142 range through their Case
            ' Else branches.
            Return ViolationCodesFlag.NONE
        End If
    End Function

    ''' <summary>
    ''' Each call builds a new array. Its elements are the cached ViolationCode instances
    ''' themselves, so a caller that edits an element edits the shared table.
    ''' </summary>
    Public Function GetAllViolationCodes(ByVal flag As ViolationCodesFlag) As ViolationCode()
        If Not IsInitialized() Then
            Init()
        End If
        Select Case flag
            Case ViolationCodesFlag.CA
                ' Keeps only numbers 501 through 1000.
                Return _Items.Values.Where(Function(x) x.Number >= CALowBound AndAlso x.Number <= CAHighBound).ToArray
            Case ViolationCodesFlag.CO
                ' Filters to 1–142, then looks for number 4 within that result so its descriptions
                ' can be replaced.
                Dim returnValue As ViolationCode() = _Items.Values.Where(Function(x) x.Number >= NonCALowBound AndAlso x.Number <= NonCAHighBound).ToArray
                Dim updateItem As ViolationCode = returnValue.FirstOrDefault(Function(x) x.Number = 4)
                If updateItem IsNot Nothing Then
                    ' These assignments change the instance stored in _Items. Later calls to any
                    ' function, whatever flag they pass, therefore see the Defective Vehicle
                    ' descriptions on number 4.
                    updateItem.Description1 = CO_ViolationCode.Description1
                    updateItem.Description2 = CO_ViolationCode.Description2
                End If
            Case ViolationCodesFlag.ALL
                ' No range filter is applied, so every entry comes back in key order.
                Return _Items.Values.ToArray
            Case Else
                ' NONE and any unlisted value get the same 1–142 range as CO, but number 4 keeps
                ' its DWAI descriptions unless the CO branch has already replaced them. With the
                ' table as shown, that range holds all 142 entries.
                Return _Items.Values.Where(Function(x) x.Number >= 1 AndAlso x.Number <= NonCAHighBound).ToArray
        End Select
        Return _Items.Values.ToArray
    End Function

    ''' <summary>
    ''' Returns the first code whose Description1 or Description2 equals the text, ignoring case,
    ''' within the flag's range. It returns Nothing when nothing matches.
    ''' </summary>
    Public Function GetViolationCodeByDescription(ByVal description As String, ByVal flag As ViolationCodesFlag) As ViolationCode
        If Not IsInitialized() Then
            Init()
        End If
        ' The text is upper-cased once here and compared with each upper-cased description inside
        ' the lambdas. A Nothing description throws NullReferenceException.
        Dim descriptionUpper As String = description.ToUpper
        Select Case flag
            Case ViolationCodesFlag.CA
                ' Uses the same 501–1000 range as the CA branch of GetAllViolationCodes, so with
                ' no entries there this returns Nothing.
                Return _Items.Values.FirstOrDefault(Function(x) x.Number >= CALowBound AndAlso x.Number <= CAHighBound AndAlso (x.Description1.ToUpper = descriptionUpper OrElse x.Description2.ToUpper = descriptionUpper))
            Case ViolationCodesFlag.CO
                ' The Defective Vehicle check runs before the dictionary search, so under CO that
                ' text, in any case, yields the standalone CO_ViolationCode instance rather than a
                ' cached entry.
                If description.ToUpper() = CO_ViolationCode.Description1.ToUpper() OrElse description.ToUpper() = CO_ViolationCode.Description2.ToUpper() Then
                    Return CO_ViolationCode
                Else
                    ' Any other text searches 1–142. Because Values come in key order, the
                    ' lowest-numbered match wins if two entries share a description.
                    Return _Items.Values.FirstOrDefault(Function(x) x.Number >= NonCALowBound AndAlso x.Number <= NonCAHighBound AndAlso (x.Description1.ToUpper = descriptionUpper OrElse x.Description2.ToUpper = descriptionUpper))
                End If
            Case ViolationCodesFlag.ALL
                ' ALL searches every entry with no range check.
                Return _Items.Values.FirstOrDefault(Function(x) (x.Description1.ToUpper = descriptionUpper OrElse x.Description2.ToUpper = descriptionUpper))
            Case Else
                ' NONE and other values search 1–142 but, unlike CO, have no separate Defective
                ' Vehicle check.
                Return _Items.Values.FirstOrDefault(Function(x) x.Number >= 1 AndAlso x.Number <= NonCAHighBound AndAlso (x.Description1.ToUpper = descriptionUpper OrElse x.Description2.ToUpper = descriptionUpper))
        End Select
    End Function

    ''' <summary>
    ''' Reads the flag under the same lock Init writes it in, so a caller on another thread sees the
    ''' completed write and the filled dictionary rather than a stale value.
    ''' </summary>
    Private Function IsInitialized() As Boolean
        Dim returnValue As Boolean = False
        SyncLock _InitLock
            returnValue = _isUnsafeInitialized
        End SyncLock
        Return returnValue
    End Function

End Module
