' Turns TT2 text, one element per line, into TT2Element lists and copies those elements onto
' policy holder, person, auto policy, lienholder, fee, note and custom field objects.
' ConvertTT2StringToTT2Elements builds the list from raw text. Each Parse method then walks that
' same list and acts only on the keys it knows, comparing key names and scopes without regard to
' case. POL0 elements carry policy-level data, scopes such as DRV1, EXC1 or CAR1 pick one driver
' or car, and other scopes key entries in caller-supplied dictionaries through the GetOrCreate
' helpers. ParseCustomFields reads and prunes the fee dictionary that ParseFees fills, so
' ParseFees has to run first.
Imports System.Data.SqlClient
Imports CoreObjects
Imports PRISATRO.Utilities
Imports Newtonsoft.Json
Imports PRISATRO.Insurance.AU

''' <summary>
''' An instance holds only the custom field prefix list. The instance Parse methods therefore need a
''' constructed object, which the constructor prepares, while ConvertTT2StringToTT2Elements is
''' shared and needs none.
''' </summary>
Public Class TT2toIPObject

    ''' <summary>
    ''' Upper-case fee description prefixes of one or two words that turn a fee into a custom field.
    ''' The constructor fills the list and only ParseCustomFields reads it.
    ''' </summary>
    Private CustomFieldsList As List(Of String)

    ''' <summary>
    ''' Reads the text line by line and builds one TT2Element per line through
    ''' TT2Element.TT2ElementFromLine. The input order is kept, which matters because several Parse
    ''' methods need one key to arrive before another key of the same scope.
    ''' </summary>
    Public Shared Function ConvertTT2StringToTT2Elements(tt2Text As String) As List(Of TT2Element)
        Dim response As New List(Of TT2Element)
        Dim sLineData As String = String.Empty
        Dim SR As System.IO.StringReader
        SR = New System.IO.StringReader(tt2Text)
        ' ReadLine returns Nothing at the end of the text, and the loop also stops on an empty
        ' line. Reading therefore ends at the first blank line, and any lines after it are never
        ' turned into elements.
        sLineData = SR.ReadLine()

        Do While Not String.IsNullOrEmpty(sLineData)
            If (sLineData.Length > 0) Then
                response.Add(TT2Element.TT2ElementFromLine(sLineData))
            End If
            sLineData = SR.ReadLine()
        Loop
        Return response
    End Function

    ''' <summary>
    ''' Parses a list of TT2Elements into an IP object
    ''' </summary>
    ''' <param name="l_PolicyHold">The object to parse values into</param>
    ''' <param name="lstTT2elements">The list of element to parse</param>
    ''' <param name="dt">The results table to report warnings and errors to</param>
    ''' <returns>The updated object that was passed in</returns>
    Public Function ParseTT2PolicyHolder(ByVal l_PolicyHold As PolicyHolder, ByVal lstTT2elements As List(Of TT2Element), ByRef dt As ParsingResults, companies As List(Of Company)) As PolicyHolder
        ' Only POL0 elements are read here. Each recognised key takes the trimmed
        ' PRISATROValues(0), so when a key repeats the later element overwrites the earlier one,
        ' except for the referral keys and the summed fees. Non-numeric or non-date text leaves
        ' the matching field as it was.
        Dim a As TT2Element
        ' These two values collect residency answers during the loop. After the loop they decide
        ' OwnsHome when no earlier element has set it to True.
        Dim tempDriverMaritalStatus As String = String.Empty
        Dim tempDriverOwnRent As String = String.Empty
        ' Holds the prior-lapse day count parsed by the PRIORDAYSLAPSE case before it is turned
        ' into a description.
        Dim tempDayLapse As Integer = 0

        Try

            For Each a In lstTT2elements

                If (a.Scope.ToString.ToUpper = "POL0") Then
                    Dim _KeyName As String = a.KeyName.ToUpper
                    Select Case _KeyName
                        ' All three fee keys add to CompanyFee instead of replacing it. For
                        ' example, ATPAFEE 15 and POLICYFEE 10 together add 25 to whatever
                        ' CompanyFee already held. A non-numeric value adds nothing.
                        Case "ATPAFEE", "SR22FEE", "POLICYFEE"
                            If IsNumeric(a.PRISATROValues(0).Trim()) AndAlso IsNumeric(a.PRISATROValues(0).Trim) Then
                                l_PolicyHold.CompanyFee += a.PRISATROValues(0).Trim
                            End If

                        ' IsDate and CDate both follow the current culture, so any text that
                        ' IsDate accepts converts here without an exception.
                        Case "DATEQUOTED"
                            If IsDate(a.PRISATROValues(0).Trim) Then
                                l_PolicyHold.DateCreated = CDate(a.PRISATROValues(0).Trim)
                            End If

                        ' Blank or non-numeric text leaves DownPayment unchanged, so a missing
                        ' value does not reset an amount set earlier.
                        Case "DOWNPAYMENT"
                            If a.PRISATROValues(0).Trim <> String.Empty AndAlso IsNumeric(a.PRISATROValues(0).Trim) Then
                                l_PolicyHold.DownPayment = CDbl(a.PRISATROValues(0).Trim)
                            End If

                        Case "FILENUMBER"
                            l_PolicyHold.FileNumber = a.PRISATROValues(0).Trim

                        Case "FINANCECOMPANYNAME"
                            l_PolicyHold.FinanceCompanyName = a.PRISATROValues(0).Trim

                        ' MONTHLYPAYMENT and PAYMENTAMOUNT1 both write MonthlyPayment, so
                        ' whichever appears later in the list decides the stored payment.
                        Case "MONTHLYPAYMENT", "PAYMENTAMOUNT1"
                            If a.PRISATROValues(0).Trim <> String.Empty AndAlso IsNumeric(a.PRISATROValues(0).Trim) Then
                                l_PolicyHold.MonthlyPayment = CDbl(a.PRISATROValues(0).Trim)
                            End If

                        Case "ORIGINALSAVEDATE"
                            If IsDate(a.PRISATROValues(0).Trim) Then
                                l_PolicyHold.OriginalSaveDate = CType(a.PRISATROValues(0).Trim, DateTime)
                            End If

                        ' OWNSHOME and HOMEOWNER both write OwnsHome, and the later element
                        ' decides. OWNSHOME goes through DataConvert.ToBoolean with False as its
                        ' fallback, while HOMEOWNER is True only for Y.
                        Case "OWNSHOME"
                            l_PolicyHold.OwnsHome = DataConvert.ToBoolean(a.PRISATROValues(0).Trim, False)

                        ' CInt rounds fractional text to the nearest whole number, with ties going
                        ' to even. So 15.5 gives 16 and 14.5 gives 14.
                        Case "PAYMENTDUEDATE"
                            If a.PRISATROValues(0).Trim <> String.Empty AndAlso IsNumeric(a.PRISATROValues(0).Trim) Then
                                l_PolicyHold.PaymentDueDay = CInt(a.PRISATROValues(0).Trim)
                            End If

                        Case "POLICYNUMBER"
                            l_PolicyHold.PolicyNumber = a.PRISATROValues(0).Trim

                        ' RENDATE and RENEWALDATE are aliases for RenewalDate. Unparsable dates
                        ' are skipped, so an earlier valid date stays in place.
                        Case "RENDATE", "RENEWALDATE"
                            If IsDate(a.PRISATROValues(0).Trim) Then
                                l_PolicyHold.RenewalDate = CType(a.PRISATROValues(0).Trim, DateTime)
                            End If

                        ' REFERRAL and LEADSOURCE fill ReferralSource only while it is blank. The
                        ' first non-empty value from either key is kept and later ones are
                        ' ignored.
                        Case "REFERRAL"
                            If a.PRISATROValues(0).Trim <> String.Empty AndAlso l_PolicyHold.ReferralSource.Trim = String.Empty Then
                                l_PolicyHold.ReferralSource = a.PRISATROValues(0).Trim
                            End If


                        Case "RESIDENCYTYPE"
                            If a.Scope.ToUpper = "DRV1" Then
                                tempDriverMaritalStatus = a.PRISATROValues(0).Trim
                            End If

                        Case "RESIDENCYSTATUS"
                            If a.Scope.ToUpper = "DRV1" Then
                                tempDriverOwnRent = a.PRISATROValues(0).Trim
                            End If


                        Case "HOMEOWNER"
                            l_PolicyHold.OwnsHome = (a.PRISATROValues(0).Trim.ToUpper = "Y")

                        Case "PRIORDAYSLAPSE"
                            If a.Scope.ToUpper = "DRV1" Then
                                tempDayLapse = DataConvert.ToInt32(a.PRISATROValues(0).Trim, 0)

                                If tempDayLapse <= 0 Then
                                    l_PolicyHold.PreviousInsuranceLapse = "No lapse for atleast 6 months"
                                ElseIf tempDayLapse <= 30 Then
                                    l_PolicyHold.PreviousInsuranceLapse = "Lapse of 1 to 30 days"
                                Else
                                    l_PolicyHold.PreviousInsuranceLapse = "Lapse of over 30 days"
                                End If
                            End If

                        Case "PRIORINSURANCE"
                            If a.Scope.ToUpper = "DRV1" Then
                                l_PolicyHold.PreviouslyInsured = DataConvert.ToBoolean(a.PRISATROValues(0).Trim, True)
                            End If

                        Case "LEADSOURCE"
                            If a.PRISATROValues(0).Trim <> String.Empty AndAlso l_PolicyHold.ReferralSource.Trim = String.Empty Then
                                l_PolicyHold.ReferralSource = a.PRISATROValues(0).Trim
                            End If
                        ' The company is found by comparing the stored name, trimmed and
                        ' upper-cased, with the upper-cased value. The first match supplies
                        ' CompanyLinkID, and an unknown name leaves CompanyLinkID unchanged.
                        Case "COMPANYNAME"
                            Dim ComPNAme As String = a.PRISATROValues(0).Trim
                            Dim temp = companies.FirstOrDefault(Function(x) x.coName.Trim.ToUpper = ComPNAme.ToUpper)
                            If temp IsNot Nothing Then
                                l_PolicyHold.CompanyLinkID = temp.RecordID
                            End If

                        ' The current BridgedOriginalID is passed as the fallback, so only a value
                        ' that parses as an integer changes it.
                        Case "THIRDPARTYQUOTEID"
                            l_PolicyHold.BridgedOriginalID = DataConvert.ToInt32(a.PRISATROValues(0).Trim(), l_PolicyHold.BridgedOriginalID)
                    End Select ' switch _KeyName

                End If ' POL0 scope

            Next

            ' The residency values are consulted only when no element has set OwnsHome to True.
            ' The house counts as owned only when the residency type is H and the status is O,
            ' compared without regard to case.
            If Not l_PolicyHold.OwnsHome Then
                l_PolicyHold.OwnsHome = (tempDriverMaritalStatus.ToUpper = "H") AndAlso (tempDriverOwnRent.ToUpper = "O")
            End If

            Return l_PolicyHold

        Catch ex As Exception
            Throw ex
        Finally

        End Try
    End Function

    ''' <summary>
    ''' Parses a list of TT2Elements into an IP object
    ''' </summary>
    ''' <param name="l_Person">The object to parse values into</param>
    ''' <param name="lstTT2elements">The list of element to parse</param>
    ''' <param name="dt">The results table to report warnings and errors to</param>
    ''' <returns>The updated object that was passed in</returns>
    Public Function ParseTT2Elements(ByVal l_Person As Person, ByVal lstTT2elements As List(Of TT2Element), ByRef dt As ParsingResults) As Person
        ' Copies POL0 contact and identity values onto l_Person. Keys in other scopes, such as a
        ' driver's FIRSTNAME, are left for ParseTT2Auto. When a key repeats, the later element
        ' overwrites the earlier one.
        Dim a As TT2Element
        Try

            For Each a In lstTT2elements

                If (a.Scope.ToString.ToUpper = "POL0") Then

                    Select Case a.KeyName.ToUpper
                        Case "AGENCYBUZZID"
                            l_Person.AgencyBuzzID = a.PRISATROValues(0).Trim

                        Case "FIRSTNAME"
                            l_Person.FirstName = a.PRISATROValues(0).Trim

                        Case "LASTNAME"
                            l_Person.LastName = a.PRISATROValues(0).Trim

                        ' CONTACTPHONE1 carries the number in value 0 and its type in value 1. The
                        ' type is compared with case, so only Cell, Work, Home and Fax are stored.
                        ' Work also reads the extension from value 2, so it needs at least three
                        ' values.
                        Case "CONTACTPHONE1"
                            Dim PhoneType As String = a.PRISATROValues(1).Trim
                            Select Case PhoneType
                                Case "Cell"
                                    l_Person.CellPhone = a.PRISATROValues(0).Trim

                                Case "Work"
                                    l_Person.WorkPhone = a.PRISATROValues(0).Trim
                                    l_Person.WorkPhoneExt = a.PRISATROValues(2).Trim
                                Case "Home"
                                    l_Person.Phone = a.PRISATROValues(0).Trim
                                Case "Fax"
                                    l_Person.FaxNumber = a.PRISATROValues(0).Trim
                            End Select

                        ' HOMEPHONE and a Home-typed CONTACTPHONE1 both write Phone, so whichever
                        ' of the two comes later in the list is kept.
                        Case "HOMEPHONE"
                            ' fallback case
                            l_Person.Phone = a.PRISATROValues(0).Trim

                        ' The extension is taken only when a third value exists. With fewer
                        ' values, any WorkPhoneExt set earlier stays as it was.
                        Case "WORKPHONE"
                            l_Person.WorkPhone = a.PRISATROValues(0).Trim
                            ' offset for int-drivers
                            If a.PRISATROValues.Count > 2 Then l_Person.WorkPhoneExt = a.PRISATROValues(2).Trim

                        Case "CELLPHONE"
                            l_Person.CellPhone = a.PRISATROValues(0).Trim

                        Case "FAXNUMBER"
                            l_Person.FaxNumber = a.PRISATROValues(0).Trim

                        Case "ADDRESS1"
                            l_Person.Address1 = a.PRISATROValues(0).Trim

                        Case "ADDRESS2"
                            l_Person.Address2 = a.PRISATROValues(0).Trim

                        Case "CITY"
                            l_Person.City = a.PRISATROValues(0).Trim

                        Case "STATE"
                            l_Person.State = a.PRISATROValues(0).Trim

                        ' ZIP and ZIPCODE are aliases, as are CONTACTEMAIL and EMAILADDRESS and
                        ' also SEX and GENDER below. In each pair the later element wins.
                        Case "ZIP", "ZIPCODE"
                            l_Person.ZipCode = a.PRISATROValues(0).Trim

                        Case "CONTACTEMAIL", "EMAILADDRESS"
                            l_Person.EmailAddress = a.PRISATROValues(0).Trim

                        Case "BIRTHDATE"

                            ' IsDate and CDate both parse under the current culture, so any text
                            ' accepted by IsDate converts without error. Text that is not a date
                            ' leaves DOB untouched.
                            If IsDate(a.PRISATROValues(0).Trim) Then
                                l_Person.DOB = CDate(String.Format("{0:MM/dd/yyyy}", a.PRISATROValues(0).Trim))
                            End If

                        Case "MAILINGADDRESS1"
                            l_Person.MailingAddress1 = a.PRISATROValues(0).Trim

                        Case "MAILINGADDRESS2"
                            l_Person.MailingAddress2 = a.PRISATROValues(0).Trim

                        Case "MAILINGCITY"
                            l_Person.MailingCity = a.PRISATROValues(0).Trim

                        Case "MAILINGSTATE"
                            l_Person.MailingState = a.PRISATROValues(0).Trim

                        Case "MARITALSTATUS"
                            l_Person.Marital = a.PRISATROValues(0).Trim

                        Case "SSN"
                            l_Person.SSN = a.PRISATROValues(0).Trim

                        Case "SEX", "GENDER"
                            l_Person.Sex = a.PRISATROValues(0).Trim

                        Case "LICENSENUMBER"
                            l_Person.DrvLicenseNumber = a.PRISATROValues(0).Trim

                    End Select ' switch

                End If ' POL0 scope
            Next

            Return l_Person

        Catch ex As Exception
            Throw ex
        Finally

        End Try
    End Function

    ''' <summary>
    ''' Parses a list of TT2Elements into an IP object
    ''' </summary>
    ''' <param name="l_AutoPolicy">The object to parse values into</param>
    ''' <param name="lstTT2Elements">The list of element to parse</param>
    ''' <param name="dt">The results table to report warnings and errors to</param>
    ''' <returns>The updated object that was passed in</returns>
    Public Function ParseTT2Auto(ByVal l_AutoPolicy As AUPolicy, ByVal lstTT2Elements As List(Of TT2Element), ByRef dt As ParsingResults) As AUPolicy
        ' Each element passes through two stages. First, a scope other than POL0 picks or creates
        ' the driver or car it belongs to, and the driver, car and violation keys are applied.
        ' Then every element, whatever its scope, is checked against the policy-level term and
        ' coverage keys.
        Dim a As TT2Element
        ' done is reset to True for each element and cleared only when the scope names a driver or
        ' a car. As a result, the driver and car key switch runs only for those scopes.
        Dim done As Boolean
        Dim temp As Integer = 0
        Dim violcode As Integer
        Dim countInt As Integer = 0
        Dim elementCount As Integer = 0

        ' Drivers and cars are keyed by the upper-case first four characters of the scope. So DRV1
        ' and any longer scope that begins with DRV1 share one AUDriver.
        Dim l_FNDrivers As Dictionary(Of String, AUDriver) = New Dictionary(Of String, AUDriver)
        Dim l_FNCars As Dictionary(Of String, AUCar) = New Dictionary(Of String, AUCar)
        ' l_Driver and l_Car keep the object picked by the most recent driver or car scope. Driver
        ' keys always write to l_Driver and car keys to l_Car, whichever element picked them.
        Dim l_Driver As AUDriver = Nothing
        Dim l_Car As AUCar = Nothing
        Dim l_DriverList As List(Of AUDriver) = New List(Of AUDriver)
        Dim l_CarList As List(Of AUCar) = New List(Of AUCar)

        Try
            elementCount = 0
            done = False
            For Each a In lstTT2Elements
                elementCount += 1
                done = True
                If (a.Scope.ToString.ToUpper <> "POL0") Then
                    ' A scope shorter than four characters skips the lookup and leaves done True,
                    ' so none of its driver or car keys are applied.
                    If a.Scope.Length >= 4 Then
                        Select Case a.Scope.ToString.Substring(0, 4).ToUpper

                            ' these scope element items go in the driver object
                            Case "DRV1", "DRV2", "DRV3", "DRV4", "DRV5", "DRV6", "EXC1", "EXC2", "EXC3", "EXC4", "EXC5", "EXC6"
                                If (l_FNDrivers.ContainsKey(a.Scope.Trim.Substring(0, 4).ToUpper)) Then
                                    l_Driver = l_FNDrivers(a.Scope.Trim.Substring(0, 4).ToUpper)
                                Else
                                    l_Driver = New AUDriver
                                    l_Driver.Scope = a.Scope.Trim.Substring(0, 4).ToUpper
                                    l_FNDrivers.Add(a.Scope.Trim.Substring(0, 4).ToUpper, l_Driver)
                                    ' A new driver goes into l_AutoPolicy.Drivers at once, so the
                                    ' violation cases can take DriverLinkID from the driver's
                                    ' position. Cars are attached only after the loop.
                                    l_AutoPolicy.Drivers.Add(l_Driver)
                                End If

                                done = False

                                ' these scope element items go in the car object
                            Case "CAR1", "CAR2", "CAR3", "CAR4", "CAR5", "CAR6"
                                If (l_FNCars.ContainsKey(a.Scope.Trim.Substring(0, 4).ToUpper)) Then
                                    l_Car = l_FNCars(a.Scope.Trim.Substring(0, 4).ToUpper)
                                Else
                                    l_Car = New AUCar
                                    l_FNCars.Add(a.Scope.Trim.Substring(0, 4).ToUpper, l_Car)
                                End If
                                done = False

                            Case Else
                                done = True
                        End Select
                    End If

                    If done = False Then


                        Dim KeyName As String = a.KeyName.ToUpper

                        Select Case KeyName

                            ' Policy-level FIRSTNAME, LASTNAME and SSN belong to the person that
                            ' ParseTT2Elements fills. Here only driver-scoped values are stored.
                            Case "FIRSTNAME"
                                If a.Scope.ToUpper.StartsWith("POL") Then Exit Select
                                l_Driver.FirstName = a.PRISATROValues(0).Trim

                            Case "LASTNAME"
                                If a.Scope.ToUpper.StartsWith("POL") Then Exit Select
                                l_Driver.LastName = a.PRISATROValues(0).Trim

                            Case "SSN"
                                If a.Scope.ToUpper.StartsWith("POL") Then Exit Select
                                l_Driver.SSN = a.PRISATROValues(0).Trim

                            ' M and F become Male and Female. Any other code leaves Sex as it was.
                            Case "SEX"
                                If Not (a.Scope.ToUpper.StartsWith("POL")) Then
                                    Dim stemp As String = (a.PRISATROValues(0).Trim.ToUpper)

                                    Select Case stemp
                                        Case "M"
                                            l_Driver.Sex = "Male"
                                        Case "F"
                                            l_Driver.Sex = "Female"
                                    End Select
                                End If

                            ' M, S and D become Married, Single and Divorced. Any other code
                            ' leaves Marital unchanged.
                            Case "MARITAL"
                                If Not a.Scope.ToUpper.StartsWith("POL") Then
                                    Dim mtemp As String = (a.PRISATROValues(0).Trim.ToUpper)

                                    Select Case mtemp
                                        Case "M"
                                            l_Driver.Marital = "Married"
                                        Case "S"
                                            l_Driver.Marital = "Single"
                                        Case "D"
                                            l_Driver.Marital = "Divorced"
                                    End Select

                                End If

                            Case "STATELICENSED"
                                If a.Scope.ToUpper.StartsWith("POL") Then Exit Select
                                l_Driver.StateLicensed = a.PRISATROValues(0).Trim

                            ' LICENSED N marks the driver as unlicensed. MONTHSLICENSED below
                            ' fills LicensePeriod only while it is empty, so Not Lic survives when
                            ' LICENSED comes before MONTHSLICENSED.
                            Case "LICENSED"
                                If a.Scope.ToUpper.StartsWith("POL") Then Exit Select
                                If (a.PRISATROValues(0).Trim.ToUpper = "N") Then
                                    l_Driver.LicensePeriod = "Not Lic"
                                End If

                            Case "MONTHSLICENSED"
                                If a.Scope.ToUpper.StartsWith("POL") Then Exit Select
                                If l_Driver.LicensePeriod.Length <= 0 Then

                                    ' Months fall into bands: 0 to 5, 6 to 11, 12 to 23, 24 to 35
                                    ' and above 35. For example, 18 gives 1-2 Years. Unparsable
                                    ' text becomes 0 and so New Lic, while a negative count
                                    ' matches no band and leaves LicensePeriod empty.
                                    temp = DataConvert.ToInt32(a.PRISATROValues(0).Trim, 0)

                                    Select Case temp
                                        Case 0 To 5
                                            l_Driver.LicensePeriod = "New Lic"
                                        Case 6 To 11
                                            l_Driver.LicensePeriod = "< 1 Year"
                                        Case 12 To 23
                                            l_Driver.LicensePeriod = "1-2 Years"
                                        Case 24 To 35
                                            l_Driver.LicensePeriod = "2-3 Years"
                                        Case Is > 35
                                            l_Driver.LicensePeriod = "> 3 Years"
                                    End Select

                                End If

                            Case "DRVLICENSENUMBER", "LICENSENUMBER"
                                If a.Scope.ToUpper.StartsWith("POL") Then Exit Select
                                l_Driver.DrvLicenseNumber = a.PRISATROValues(0).Trim

                            ' DRV1 is always the insured, whatever its value says. Other driver
                            ' and excluded scopes map S to Spouse, C to Child and any other code
                            ' to Other.
                            Case "RELATION"
                                Dim etemp As String = a.Scope.ToUpper
                                If Not etemp.StartsWith("POL") Then
                                    If etemp.StartsWith("DRV1") Then
                                        l_Driver.Relation = "Insured"
                                    Else

                                        Select Case a.PRISATROValues(0).Trim.ToUpper
                                            Case "S"
                                                l_Driver.Relation = "Spouse"
                                            Case "C"
                                                l_Driver.Relation = "Child"
                                            Case Else
                                                l_Driver.Relation = "Other"
                                        End Select
                                    End If
                                End If

                            Case "DOB"
                                If Not a.Scope.ToUpper.StartsWith("POL") Then
                                    If IsDate(a.PRISATROValues(0).Trim) Then
                                        l_Driver.DOB = CDate(String.Format("{0:MM/dd/yyyy}", a.PRISATROValues(0).Trim))
                                    End If
                                End If

                            Case "INDUSTRYOCCUPATION"
                                ' IndustryChars and IndustryNames are used as parallel arrays: the
                                ' code's position in the first picks the description in the
                                ' second. An unknown code leaves IndustryDesc unchanged.
                                Dim tempIndIndex As Integer = Array.IndexOf(PRISATROConstants.IndustryChars, a.PRISATROValues(0).Trim.ToUpper)
                                If (tempIndIndex > -1) Then
                                    l_Driver.IndustryDesc = PRISATROConstants.IndustryNames(tempIndIndex)
                                End If

                            Case "OCCUPATION", "ACORDINDUSTRYOCCUPATION"
                                ' Only the first recognised OCCUPATION or ACORDINDUSTRYOCCUPATION
                                ' value is stored. Once Occupation is non-blank, later values are
                                ' skipped, and a code that is not found leaves it blank for the
                                ' next element.
                                If (String.IsNullOrWhiteSpace(l_Driver.Occupation)) Then
                                    Dim tempOccIndex As Integer = Array.IndexOf(PRISATROConstants.OccupationChars, a.PRISATROValues(0).Trim.ToUpper)
                                    If (tempOccIndex > -1) Then
                                        l_Driver.Occupation = PRISATROConstants.OccupationNames(tempOccIndex)
                                    End If
                                End If

                            Case "EDUCATIONLEVEL"
                                ' Uses the same parallel-array lookup as the industry case, with
                                ' EducationLevelChars giving the position and EducationLevelNames
                                ' the text.
                                Dim tempOccIndex As Integer = Array.IndexOf(PRISATROConstants.EducationLevelChars, a.PRISATROValues(0).Trim.ToUpper)
                                If (tempOccIndex > -1) Then
                                    l_Driver.EducationLevel = PRISATROConstants.EducationLevelNames(tempOccIndex)
                                End If

                            ' Has no scope check, so a CELLPHONE under a driver scope sets
                            ' OtherCellPhone on the driver currently held in l_Driver.
                            Case "CELLPHONE"
                                l_Driver.OtherCellPhone = a.PRISATROValues(0).Trim

                            Case "EXCLUDED"
                                If a.Scope.Trim.ToUpper.StartsWith("POL") Then Exit Select
                                ' A blank value leaves Excluded unchanged. Any other text goes
                                ' through DataConvert.ToBoolean with False as its fallback.
                                If a.PRISATROValues(0).Trim <> String.Empty Then
                                    l_Driver.Excluded = DataConvert.ToBoolean(a.PRISATROValues(0).Trim, False)
                                End If

                            Case "SR22"
                                l_Driver.SR22 = DataConvert.ToBoolean(a.PRISATROValues(0).Trim, False)

                            Case "SR22DATE"
                                If a.Scope.Trim.ToUpper.StartsWith("POL") Then Exit Select
                                If IsDate(a.PRISATROValues(0).Trim) Then
                                    l_Driver.SR22Date = CDate(String.Format("{0:MM/dd/yyyy}", a.PRISATROValues(0).Trim))
                                End If


                            Case "SR22CASENUM"
                                If a.Scope.Trim.ToUpper.StartsWith("POL") Then Exit Select
                                l_Driver.SR22CaseNumber = a.PRISATROValues(0).Trim

                            Case "SR22REASON"
                                If a.Scope.Trim.ToUpper.StartsWith("POL") Then Exit Select
                                ' Single-letter reason codes are mapped to fixed descriptions. Any
                                ' other code, including a blank value, becomes Other.
                                Select Case a.PRISATROValues(0).Trim.ToUpper
                                    Case "N"
                                        l_Driver.SR22Reason = "No Insurance"
                                    Case "A"
                                        l_Driver.SR22Reason = "Accident with Death"
                                    Case "I"
                                        l_Driver.SR22Reason = "Accident with No Insurance"
                                    Case "M"
                                        l_Driver.SR22Reason = "Multiple Reckless/Majors"
                                    Case "D"
                                        l_Driver.SR22Reason = "Drug/Alcohol Related"
                                    Case "S"
                                        l_Driver.SR22Reason = "Mandatory Insurance Supervision"
                                    Case Else
                                        l_Driver.SR22Reason = "Other"
                                End Select

                            Case "SR22STATE"
                                l_Driver.SR22State = (a.PRISATROValues(0).Trim)

                            ' Car keys write to l_Car, the car picked by the most recent CAR
                            ' scope.
                            Case "VIN"
                                l_Car.VIN = a.PRISATROValues(0).Trim

                            Case "YEAR"
                                ' CInt throws on non-numeric text, and the outer Catch rethrows
                                ' the exception. One bad YEAR value therefore ends the whole
                                ' parse, and the same holds for COCUSTOMEQUIPVALUE through CDbl.
                                l_Car.Year = CInt(a.PRISATROValues(0).Trim)

                            Case "MAKER"
                                l_Car.Make = a.PRISATROValues(0).Trim

                            Case "MODEL"
                                l_Car.Model = a.PRISATROValues(0).Trim

                            Case "BODYTYPE"
                                l_Car.BodyType = a.PRISATROValues(0).Trim

                            ' Each coverage flag has to come before its limit key. The limit cases
                            ' check the flag already set on the same car, so a limit that arrives
                            ' before its flag is dropped.
                            Case "RENTAL"
                                l_Car.UseRentalLimit = DataConvert.ToBoolean(a.PRISATROValues(0).Trim, False)

                            Case "CORENTALLIMIT"
                                If l_Car.UseRentalLimit Then l_Car.RentalLimit = a.PRISATROValues(0).Trim

                            Case "TOWING"
                                l_Car.UseTowingLimit = DataConvert.ToBoolean(a.PRISATROValues(0).Trim, False)

                            Case "COTOWINGLIMIT"
                                If l_Car.UseTowingLimit Then l_Car.TowingLimit = a.PRISATROValues(0).Trim

                            Case "COMP"
                                l_Car.UseCompDed = DataConvert.ToBoolean(a.PRISATROValues(0).Trim, False)

                            Case "COCOMPDED"
                                If l_Car.UseCompDed Then l_Car.CompDed = a.PRISATROValues(0).Trim

                            Case "COLL"
                                l_Car.UseCollDed = DataConvert.ToBoolean(a.PRISATROValues(0).Trim, False)

                            Case "COCOLLDED"
                                If l_Car.UseCollDed Then l_Car.CollDed = a.PRISATROValues(0).Trim

                            Case "COCUSTOMEQUIPVALUE"
                                l_Car.CustomEquipValue = CDbl(a.PRISATROValues(0).Trim)

                            Case "VIOLCODE"
                                ' GetOrCreateViolationFromList never adds a new Violation to the
                                ' list; only the LOCATIONSTATE case does. Values from VIOLCODE,
                                ' VIOLATTR1, VIOLATTR2 or VIOLDATE therefore persist only when the
                                ' LOCATIONSTATE element of the same scope comes first. That order
                                ' also gives ViolNameByCode the location state it looks up by.
                                Dim oviol As Violation = GetOrCreateViolationFromList(l_Driver.Violations, a.Scope.Trim.ToUpper)

                                oviol.Name = AUConstants.ViolNameByCode(DataConvert.ToInt32(a.PRISATROValues(0).Trim, 0), oviol.locationState)
                                ' DriverLinkID is the driver's one-based position in
                                ' l_AutoPolicy.Drivers, for example 2 for the driver at index 1.
                                oviol.DriverLinkID = l_AutoPolicy.Drivers.IndexOf(l_Driver) + 1

                            Case "VIOLATTR1"
                                Dim oviol As Violation = GetOrCreateViolationFromList(l_Driver.Violations, a.Scope.Trim.ToUpper)
                                Dim tempVioltype As String = String.Empty
                                ' An attribute of 0 is stored as an empty string; any other text
                                ' is kept as given. VIOLATTR2 follows the same rule.
                                If Not a.PRISATROValues(0).Trim = "0" Then
                                    tempVioltype = a.PRISATROValues(0).Trim
                                End If
                                oviol.Attribute1 = tempVioltype
                                oviol.DriverLinkID = l_AutoPolicy.Drivers.IndexOf(l_Driver) + 1

                            Case "VIOLATTR2"
                                Dim oviol As Violation = GetOrCreateViolationFromList(l_Driver.Violations, a.Scope.Trim.ToUpper)
                                Dim tempVioltype2 As String = String.Empty
                                If Not a.PRISATROValues(0).Trim = "0" Then
                                    tempVioltype2 = a.PRISATROValues(0).Trim
                                End If
                                oviol.Attribute2 = tempVioltype2
                                oviol.DriverLinkID = l_AutoPolicy.Drivers.IndexOf(l_Driver) + 1

                            Case "VIOLDATE"
                                Dim tempDate As DateTime
                                ' An unparsable violation date neither looks up nor changes any
                                ' violation.
                                If DateTime.TryParse(a.PRISATROValues(0).Trim, tempDate) Then
                                    Dim oviol As Violation = GetOrCreateViolationFromList(l_Driver.Violations, a.Scope.Trim.ToUpper)
                                    oviol.ViolationDate = tempDate
                                    oviol.DriverLinkID = l_AutoPolicy.Drivers.IndexOf(l_Driver) + 1
                                End If

                            Case "LOCATIONSTATE"
                                Dim oviol As Violation = GetOrCreateViolationFromList(l_Driver.Violations, a.Scope.Trim.ToUpper)
                                ' The state abbreviation is turned into a USState by
                                ' PRISATROConvert.StateAbbrevToEnum. The violation is then
                                ' appended to the driver's list, so later keys with the same full
                                ' scope find this same object.
                                Dim violState As USState = PRISATROConvert.StateAbbrevToEnum(a.PRISATROValues(0).Trim)
                                oviol.locationState = violState
                                oviol.DriverLinkID = l_AutoPolicy.Drivers.IndexOf(l_Driver) + 1
                                l_Driver.Violations.Add(oviol)

                        End Select ' Switch KeyName

                    End If

                End If ' not POL0 scope

                ' This switch runs for every element, POL0 or not. Policy-level keys are therefore
                ' read from whichever scope carries them, unless a case limits itself to CAR1.
                Dim _KeyName As String = a.KeyName.ToUpper

                Select Case _KeyName

                    Case "NONOWNER"
                        ' Only Y, in any case, sets NonOwner. Any exception while reading the
                        ' value leaves it False.
                        Try
                            l_AutoPolicy.NonOwner = (a.PRISATROValues(0).Trim.ToUpper = "Y")
                        Catch
                            l_AutoPolicy.NonOwner = False
                        End Try

                    Case "EFFDATE"
                        ' Effective and expiration dates use the same culture-based IsDate and
                        ' CDate pair, and unparsable text leaves the dates as they were.
                        If IsDate(a.PRISATROValues(0).Trim) Then
                            l_AutoPolicy.EffectiveDate = CDate(String.Format("{0:MM/dd/yyyy}", a.PRISATROValues(0).Trim))
                        End If
                    Case "EXPDATE"
                        If IsDate(a.PRISATROValues(0).Trim) Then
                            l_AutoPolicy.ExpirationDate = CDate(String.Format("{0:MM/dd/yyyy}", a.PRISATROValues(0).Trim))
                        End If
                    Case "COTERM"
                        ' COTERM counts months, and ResetPolicyTerms then rebuilds the PolicyTerm
                        ' text, so 6 gives 6 Months. A value such as 6.5 passes IsNumeric but
                        ' fails Int32.TryParse, so it is ignored.
                        If a.PRISATROValues(0).Trim <> String.Empty AndAlso IsNumeric(a.PRISATROValues(0).Trim) Then
                            Dim coterm As Integer = -1
                            If (Int32.TryParse(a.PRISATROValues(0).Trim, coterm)) Then
                                l_AutoPolicy.Term = coterm
                                l_AutoPolicy.TermDuration = Duration.Months
                                ResetPolicyTerms(l_AutoPolicy)
                            End If
                        End If

                    Case "COTERMDURATION", "EXPDATE"
                        'This information is combined with dates and generated by the program.
                        'Ignoring this code as the subsequent steps will interfere with it

                    Case "MEDPAY"
                        l_AutoPolicy.UseMedPayLimit = DataConvert.ToBoolean(a.PRISATROValues(0).Trim, False)

                    Case "COMEDPAYLIMIT"
                        ' The MedPay limit is stored only when an earlier MEDPAY element turned
                        ' the coverage on.
                        If l_AutoPolicy.UseMedPayLimit Then l_AutoPolicy.MedPayLimit = a.PRISATROValues(0).Trim

                    Case "PIP"
                        l_AutoPolicy.UsePIPLimit = DataConvert.ToBoolean(a.PRISATROValues(0).Trim, False)

                    Case "COPIPLIMIT"
                        ' The PIP limit is read only from CAR1. Values from 1 to 1,000,000 are
                        ' stored as given, and anything else, unparsable text included, becomes 0.
                        If l_AutoPolicy.UsePIPLimit AndAlso a.Scope.ToUpper = "CAR1" Then
                            temp = DataConvert.ToInt32(a.PRISATROValues(0).Trim, 0)
                            If temp > 0 AndAlso temp <= 1000000 Then
                                l_AutoPolicy.PIPLimit = temp
                            Else
                                l_AutoPolicy.PIPLimit = "0"
                            End If
                        End If

                    Case "LIABBI"
                        l_AutoPolicy.UseLiabBILimits = DataConvert.ToBoolean(a.PRISATROValues(0).Trim, False)

                    Case "COLIABLIMITS1"
                        ' Bodily injury limits are kept as text in thousands. COLIABLIMITS1 of
                        ' 50000 sets 50, and a later COLIABLIMITS2 of 100000 appends /100, giving
                        ' 50/100. Both are read only from CAR1, and LIMITS2 builds on the text
                        ' that LIMITS1 left.
                        If l_AutoPolicy.UseLiabBILimits AndAlso a.Scope.ToUpper = "CAR1" Then
                            l_AutoPolicy.LiabBILimits = DataConvert.ToInt32(Math.Truncate(DataConvert.ToInt32(a.PRISATROValues(0).Trim, 0) / 1000), 0).ToString
                        End If

                    Case "COLIABLIMITS2"
                        If l_AutoPolicy.UseLiabBILimits AndAlso a.Scope.ToUpper = "CAR1" Then
                            l_AutoPolicy.LiabBILimits &= "/" & DataConvert.ToInt32(Math.Truncate(DataConvert.ToInt32(a.PRISATROValues(0).Trim, 0) / 1000), 0)
                        End If

                    Case "LIABPD"
                        l_AutoPolicy.UseLiabPDLimits = DataConvert.ToBoolean(a.PRISATROValues(0).Trim, False)

                    Case "COLIABLIMITS3"
                        ' Property damage is stored in thousands, so 25000 gives 25 and 25500 also
                        ' gives 25 after truncation. This case has no CAR1 check, so the last
                        ' element with the key wins.
                        If l_AutoPolicy.UseLiabPDLimits Then l_AutoPolicy.LiabPDLimits = DataConvert.ToInt32(Math.Truncate(DataConvert.ToInt32(a.PRISATROValues(0).Trim, 0) / 1000), 0).ToString

                    Case "UNINSBI"
                        ' The uninsured bodily injury flag is read only from CAR1, so the limit
                        ' cases below follow the first car's setting.
                        If a.Scope.ToUpper = "CAR1" Then l_AutoPolicy.UseUninsBILimits = DataConvert.ToBoolean(a.PRISATROValues(0).Trim, False)

                    Case "COUNINSBILIMITS1"
                        If l_AutoPolicy.UseUninsBILimits AndAlso a.Scope.ToUpper = "CAR1" Then
                            Dim templimit As Integer = DataConvert.ToInt32(a.PRISATROValues(0).Trim, 0)
                            ' Values below 1,000,000 become thousands, so 25000 gives 25 and 0 or
                            ' unparsable text gives 0. A value of 1,000,000 or more sets None.
                            If templimit < 1000000 Then
                                l_AutoPolicy.UninsBILimits = DataConvert.ToInt32(Math.Truncate(templimit / 1000), 0).ToString
                            Else
                                l_AutoPolicy.UninsBILimits = "None"
                            End If
                        End If

                    Case "COUNINSBILIMITS2"
                        If l_AutoPolicy.UseUninsBILimits AndAlso a.Scope.ToUpper = "CAR1" Then
                            Dim templimit2 As Integer = DataConvert.ToInt32(a.PRISATROValues(0).Trim, 0)
                            ' The second limit is appended only when it lies between 1 and
                            ' 1,000,000, so 25000 followed by 50000 gives 25/50. Any other value
                            ' replaces the whole text with None, dropping the first part.
                            If templimit2 <= 1000000 AndAlso templimit2 > 0 Then
                                l_AutoPolicy.UninsBILimits &= "/" & DataConvert.ToInt32(Math.Truncate(templimit2 / 1000), 0)
                            Else
                                l_AutoPolicy.UninsBILimits = "None"
                            End If
                        End If

                    Case "UNINSPD"
                        l_AutoPolicy.UseUninsPDLimits = DataConvert.ToBoolean(a.PRISATROValues(0).Trim, False)

                    Case "UIMBI"
                        l_AutoPolicy.UseUnderinsBILimits = DataConvert.ToBoolean(a.PRISATROValues(0).Trim, False)

                    Case "UIMBILIMITS1"
                        If l_AutoPolicy.UseUnderinsBILimits AndAlso a.Scope.ToUpper = "CAR1" Then
                            Dim templimit As Integer = DataConvert.ToInt32(a.PRISATROValues(0).Trim, 0)
                            ' Limits of 1000 or more become thousands, while smaller positive
                            ' limits are kept as given. So 250000 gives 250 and 500 stays 500.
                            ' Zero, negative values and values above 1,000,000 set None.
                            If templimit > 0 AndAlso templimit <= 1000000 Then
                                If templimit >= 1000 Then
                                    l_AutoPolicy.UnderinsBILimits = DataConvert.ToInt32(Math.Truncate(templimit / 1000), 0)
                                Else
                                    l_AutoPolicy.UnderinsBILimits = templimit
                                End If
                            Else
                                l_AutoPolicy.UnderinsBILimits = "None"
                            End If
                        End If

                    Case "UIMBILIMITS2"
                        If l_AutoPolicy.UseUnderinsBILimits AndAlso a.Scope.ToUpper = "CAR1" Then
                            Dim templimit2 As Integer = DataConvert.ToInt32(a.PRISATROValues(0).Trim, 0)
                            ' The second underinsured limit is appended under the same thousands
                            ' rule, so 100000 then 300000 gives 100/300. A value out of range
                            ' replaces the whole text with None.
                            If templimit2 <= 1000000 AndAlso templimit2 > 0 Then
                                If templimit2 >= 1000 Then
                                    l_AutoPolicy.UnderinsBILimits &= "/" & DataConvert.ToInt32(Math.Truncate(templimit2 / 1000), 0)
                                Else
                                    l_AutoPolicy.UnderinsBILimits &= "/" & templimit2
                                End If
                            Else
                                l_AutoPolicy.UnderinsBILimits = "None"
                            End If
                        End If

                    Case "UIMPD"
                        l_AutoPolicy.UseUnderinsPDLimits = DataConvert.ToBoolean(a.PRISATROValues(0).Trim, False)

                    Case "UIMPDLIMIT"
                        If l_AutoPolicy.UseUnderinsPDLimits AndAlso a.Scope.ToUpper = "CAR1" Then
                            Dim templimit As Integer = DataConvert.ToInt32(a.PRISATROValues(0).Trim, 0)
                            ' The underinsured property damage limit follows the same rule: 1 to
                            ' 999 is kept, 1000 to 1,000,000 becomes thousands, and anything else
                            ' becomes None.
                            If templimit > 0 AndAlso templimit <= 1000000 Then
                                If templimit >= 1000 Then
                                    l_AutoPolicy.UnderinsPDLimits = DataConvert.ToInt32(Math.Truncate(templimit / 1000), 0)
                                Else
                                    l_AutoPolicy.UnderinsPDLimits = templimit
                                End If
                            Else
                                l_AutoPolicy.UnderinsPDLimits = "None"
                            End If
                        End If

                    Case "COUNINSPDLIMIT"
                        ' The uninsured property damage limit uses the same range and thousands
                        ' rule. It depends on the UNINSPD flag, which is read from any scope.
                        If l_AutoPolicy.UseUninsPDLimits AndAlso a.Scope.ToUpper = "CAR1" Then
                            Dim templimit As Integer = DataConvert.ToInt32(a.PRISATROValues(0).Trim, 0)
                            If templimit > 0 AndAlso templimit <= 1000000 Then
                                If templimit >= 1000 Then
                                    l_AutoPolicy.UninsPDLimits = DataConvert.ToInt32(Math.Truncate(templimit / 1000), 0)
                                Else
                                    l_AutoPolicy.UninsPDLimits = templimit
                                End If
                            Else
                                l_AutoPolicy.UninsPDLimits = "None"
                            End If
                        End If

                    Case "SUBTOTALPREMIUM"
                        ' Subtotal premiums from every element are summed into InitialPremium on
                        ' top of any value it already held. For example, 300 and 250 from two
                        ' elements add 550.
                        If a.PRISATROValues(0).Trim <> String.Empty AndAlso IsNumeric(a.PRISATROValues(0).Trim) Then
                            l_AutoPolicy.InitialPremium += CDbl(a.PRISATROValues(0).Trim)
                        End If

                End Select ' Switch KeyName

            Next

            ' Drivers and cars are rebuilt from the scope dictionaries, one entry per distinct
            ' four-character scope. This replaces whatever l_AutoPolicy.Drivers and Cars held
            ' before.
            For Each i In l_FNDrivers
                l_DriverList.Add(i.Value)
            Next

            For Each i In l_FNCars
                l_CarList.Add(i.Value)
            Next

            l_AutoPolicy.Drivers = l_DriverList
            l_AutoPolicy.Cars = l_CarList

            Return l_AutoPolicy

        Catch ex As Exception
            Dim err As String = ex.Message.ToString
            Throw ex
        Finally

        End Try
    End Function

    Public Sub ParseTT2LienHolders(ByVal dicLienholders As Dictionary(Of String, LienHolder), ByVal lstTT2elements As List(Of TT2Element), ByRef dt As ParsingResults)
        ' Every element with a lienholder key, in any scope, fills the LienHolder stored under its
        ' trimmed, upper-case scope and creates that entry on first use. Each scope thus yields
        ' one lienholder in dicLienholders.
        For Each a In lstTT2elements

            Select Case a.KeyName.Trim.ToUpper

                Case "PURCHASEDATE"
                    Dim tempDate As DateTime
                    ' An unparsable purchase date is ignored and does not create a lienholder
                    ' entry.
                    If DateTime.TryParse(a.PRISATROValues(0).Trim, tempDate) Then GetOrCreateLienHolderFromDictionary(dicLienholders, a.Scope).LienDate = tempDate

                Case "LIENHOLDERADDR1"
                    GetOrCreateLienHolderFromDictionary(dicLienholders, a.Scope).AddressLine1 = a.PRISATROValues(0).Trim

                Case "LIENHOLDERNAME"
                    GetOrCreateLienHolderFromDictionary(dicLienholders, a.Scope).LienName = a.PRISATROValues(0).Trim

                Case "LIENHOLDERPHONE"
                    GetOrCreateLienHolderFromDictionary(dicLienholders, a.Scope).Phone = a.PRISATROValues(0).Trim

                Case "LIENHOLDERFAXNUM"
                    GetOrCreateLienHolderFromDictionary(dicLienholders, a.Scope).Fax = a.PRISATROValues(0).Trim

                Case "LIENHOLDERTYPE"
                    'If true default to loss payee
                    Dim typeResult As String = a.PRISATROValues(0).Trim
                    ' Only N is kept, in the case it was given. Any other value, including a blank
                    ' one, becomes Loss Payee.
                    If typeResult.ToUpper <> "N" Then typeResult = "Loss Payee"
                    GetOrCreateLienHolderFromDictionary(dicLienholders, a.Scope).LienType = typeResult

                Case "LIENHOLDERADDR2"
                    GetOrCreateLienHolderFromDictionary(dicLienholders, a.Scope).AddressLine2 = a.PRISATROValues(0).Trim

                Case "LIENHOLDERCITY"
                    GetOrCreateLienHolderFromDictionary(dicLienholders, a.Scope).City = a.PRISATROValues(0).Trim

                Case "LIENHOLDERSTATE"
                    GetOrCreateLienHolderFromDictionary(dicLienholders, a.Scope).State = a.PRISATROValues(0).Trim

                Case "LIENHOLDERZIP"
                    GetOrCreateLienHolderFromDictionary(dicLienholders, a.Scope).Zip = a.PRISATROValues(0).Trim

            End Select ' switch KeyName
        Next
    End Sub

    ''' <summary>
    ''' The key is trimmed and upper-cased for both lookup and insertion, so car1 and CAR1 name the
    ''' same entry. A new LienHolder is built with -1 and added to the caller's dictionary, so later
    ''' calls for that scope return the same object.
    ''' </summary>
    Private Function GetOrCreateLienHolderFromDictionary(dic As Dictionary(Of String, LienHolder), key As String) As LienHolder
        Dim result As LienHolder = Nothing
        If Not dic.ContainsKey(key.Trim().ToUpper) Then
            result = New LienHolder(-1)
            dic.Add(key.Trim().ToUpper, result)
        Else
            result = dic(key.Trim().ToUpper)
        End If
        Return result
    End Function

    ''' <summary>
    ''' Uses the same trimmed, upper-case keying as the lienholder helper. The note lives in the
    ''' caller's dictionary, so every field set for one scope lands on one BridgedNote.
    ''' </summary>
    Private Function GetOrCreateNoteFromDictionary(dic As Dictionary(Of String, BridgedNote), key As String) As BridgedNote
        Dim result As BridgedNote = Nothing
        If Not dic.ContainsKey(key.Trim.ToUpper) Then
            result = New BridgedNote(-1)
            dic.Add(key.Trim.ToUpper, result)
        Else
            result = dic(key.Trim.ToUpper)
        End If
        Return result
    End Function

    ''' <summary>
    ''' Uses the same keying for fees. ParseFees and ParseCustomFields both call it, so a lookup for
    ''' a missing scope adds an empty Fee to the dictionary.
    ''' </summary>
    Private Function GetOrCreateFeeFromDictionary(dic As Dictionary(Of String, Fee), key As String) As Fee
        Dim result As Fee = Nothing

        If Not dic.ContainsKey(key.Trim.ToUpper) Then
            result = New Fee
            dic.Add(key.Trim.ToUpper, result)
        Else
            result = dic(key.Trim.ToUpper)
        End If

        Return result
    End Function

    ''' <summary>
    ''' Uses the same keying for custom fields. The first call for a scope adds an empty CustomField
    ''' that later calls then fill.
    ''' </summary>
    Private Function GetOrCreateCustomFieldFromDictionary(dict As Dictionary(Of String, CustomField), key As String) As CustomField
        Dim result As CustomField = Nothing

        If Not dict.ContainsKey(key.Trim.ToUpper) Then
            result = New CustomField
            dict.Add(key.Trim.ToUpper, result)
        Else
            result = dict(key.Trim.ToUpper)
        End If

        Return result
    End Function

    ''' <summary>
    ''' Returns the violation whose Scope matches key without regard to case. When none matches, it
    ''' returns a new Violation carrying that scope but leaves the list unchanged, so the caller
    ''' decides whether to add it.
    ''' </summary>
    Private Function GetOrCreateViolationFromList(lst As List(Of Violation), key As String) As Violation
        For Each viol In lst
            If viol.Scope.ToUpper = key.ToUpper Then
                Return viol
            End If
        Next
        Dim result As New Violation
        result.Scope = key.ToUpper
        Return result
    End Function

    Public Sub ParseFees(ByVal dicFees As Dictionary(Of String, Fee),
                                    ByVal lstTT2elements As List(Of TT2Element))

        ' AMOUNT and DESCRIPTION are applied only to scopes that begin with MPR.
        ' APPLYTODOWNPAYMENT is applied in any scope, so it can create fee entries for other
        ' scopes as well.
        For Each a In lstTT2elements
            Select Case a.KeyName.Trim.ToUpper
                Case "AMOUNT"
                    If a.Scope.ToUpper.StartsWith("MPR") Then GetOrCreateFeeFromDictionary(dicFees, a.Scope.Trim.ToUpper).Amount = DataConvert.ToDouble(a.PRISATROValues(0), 0)
                Case "APPLYTODOWNPAYMENT"
                    GetOrCreateFeeFromDictionary(dicFees, a.Scope.Trim.ToUpper).ApplyToDownPayment = DataConvert.ToBoolean(a.PRISATROValues(0), False)
                Case "DESCRIPTION"
                    If a.Scope.ToUpper.StartsWith("MPR") Then GetOrCreateFeeFromDictionary(dicFees, a.Scope.Trim.ToUpper).Name = DataConvert.ToString(a.PRISATROValues(0), 0)
            End Select
        Next
    End Sub


    Public Sub ParseNotes(ByRef dicBridgeNotes As Dictionary(Of String, BridgedNote), ByRef lstTT2elements As List(Of TT2Element), ByRef dt As ParsingResults)
        ' Key names are compared in lower case here. Each note is keyed by its trimmed, upper-case
        ' scope, and its fields are filled as their elements arrive.
        For Each a In lstTT2elements
            Select Case a.KeyName.Trim.ToLower
                Case "quotelinkid"
                    GetOrCreateNoteFromDictionary(dicBridgeNotes, a.Scope.Trim.ToUpper).ClientID = DataConvert.ToInt32(a.PRISATROValues(0), CInt(-1))
                Case "description"
                    ' Each #13#10 sequence in the text becomes Environment.NewLine, so a memo
                    ' stored on one line gets its line breaks back.
                    GetOrCreateNoteFromDictionary(dicBridgeNotes, a.Scope.Trim.ToUpper).Memo = DataConvert.ToString(a.PRISATROValues(0), String.Empty).Replace("#13#10", System.Environment.NewLine)
                Case "whoentered"
                    GetOrCreateNoteFromDictionary(dicBridgeNotes, a.Scope.Trim.ToUpper).AgentName = DataConvert.ToString(a.PRISATROValues(0), String.Empty)
                Case "dateentered"
                    ' A POL0 dateentered element is skipped and does not touch any note.
                    If a.Scope.Trim.ToUpper <> "POL0" Then
                        ' PostDate and ReminderDate take the same date, with IPTime.LocalTime as
                        ' the fallback for unparsable text. Either one is reset to the current
                        ' time when it falls outside the range from DataConvert.SQL_MIN_DATE to
                        ' SQL_MAX_DATE.
                        GetOrCreateNoteFromDictionary(dicBridgeNotes, a.Scope.Trim.ToUpper).PostDate = DataConvert.ToDateTime(a.PRISATROValues(0), IPTime.LocalTime)
                        GetOrCreateNoteFromDictionary(dicBridgeNotes, a.Scope.Trim.ToUpper).ReminderDate = DataConvert.ToDateTime(a.PRISATROValues(0), IPTime.LocalTime)
                        If DateTime.Compare(GetOrCreateNoteFromDictionary(dicBridgeNotes, a.Scope.Trim.ToUpper).PostDate, DataConvert.SQL_MIN_DATE) < 0 Or
                            DateTime.Compare(GetOrCreateNoteFromDictionary(dicBridgeNotes, a.Scope.Trim.ToUpper).PostDate, DataConvert.SQL_MAX_DATE) > 0 Then
                            GetOrCreateNoteFromDictionary(dicBridgeNotes, a.Scope.Trim.ToUpper).PostDate = System.DateTime.Now
                        End If
                        If DateTime.Compare(GetOrCreateNoteFromDictionary(dicBridgeNotes, a.Scope.Trim.ToUpper).ReminderDate, DataConvert.SQL_MIN_DATE) < 0 Or
                            DateTime.Compare(GetOrCreateNoteFromDictionary(dicBridgeNotes, a.Scope.Trim.ToUpper).ReminderDate, DataConvert.SQL_MAX_DATE) > 0 Then
                            GetOrCreateNoteFromDictionary(dicBridgeNotes, a.Scope.Trim.ToUpper).ReminderDate = System.DateTime.Now
                        End If
                    End If
                Case "reminder"
                    GetOrCreateNoteFromDictionary(dicBridgeNotes, a.Scope.Trim.ToUpper).IsReminder = DataConvert.ToBoolean(a.PRISATROValues(0), False)

            End Select
        Next
    End Sub

    Public Sub ParseCustomFields(ByVal dictFields As Dictionary(Of String, CustomField),
                                ByVal dictFees As Dictionary(Of String, Fee),
                                ByVal lstTT2Elements As List(Of TT2Element))

        ' Value 0 is read for every element before its key is checked, so each element needs at
        ' least one value. Scope and key are trimmed and upper-cased once here.
        For Each a As TT2Element In lstTT2Elements
            Dim keyName As String = a.KeyName.Trim.ToUpper
            Dim prisatroValue As String = a.PRISATROValues(0).Trim.ToUpper
            Dim scope As String = a.Scope.Trim.ToUpper

            Select Case keyName
                Case "DESCRIPTION"
                    If scope.StartsWith("MPR") Then
                        ' The upper-cased description is split on spaces, and its first word, then
                        ' its first two words, are checked against CustomFieldsList. For example,
                        ' ROAD CLUB MEMBERSHIP misses on ROAD but matches on ROAD CLUB.
                        Dim words() = prisatroValue.Split(New Char() {" "c})
                        If CustomFieldsList.Contains(words(0)) Then
                            ' FieldName keeps the description's original case. When a fee exists
                            ' for the scope, a suffix is added: for scope MPR1 with
                            ' ApplyToDownPayment set, Road Club becomes Road Club|Apply to
                            ' Downpayment|MPR1, and otherwise Road Club|MPR1.
                            GetOrCreateCustomFieldFromDictionary(dictFields, scope).FieldName = a.PRISATROValues(0)
                            If dictFees.ContainsKey(scope) Then
                                If GetOrCreateFeeFromDictionary(dictFees, scope).ApplyToDownPayment Then
                                    GetOrCreateCustomFieldFromDictionary(dictFields, scope).FieldName &= "|Apply to Downpayment|" & scope
                                Else
                                    GetOrCreateCustomFieldFromDictionary(dictFields, scope).FieldName &= "|" & scope
                                End If
                            End If
                        End If
                        If words.Length > 1 Then
                            If CustomFieldsList.Contains(words(0) & " " & words(1)) Then
                                GetOrCreateCustomFieldFromDictionary(dictFields, scope).FieldName = a.PRISATROValues(0)
                                If dictFees.ContainsKey(scope) Then
                                    If GetOrCreateFeeFromDictionary(dictFees, scope).ApplyToDownPayment Then
                                        GetOrCreateCustomFieldFromDictionary(dictFields, scope).FieldName &= "|Apply to Downpayment|" & scope
                                    Else
                                        GetOrCreateCustomFieldFromDictionary(dictFields, scope).FieldName &= "|" & scope
                                    End If
                                End If
                            End If
                        End If
                    End If
                Case "AMOUNT"
                    If scope.StartsWith("MPR") Then
                        If dictFields.ContainsKey(scope) Then
                            ' AMOUNT becomes FieldValue only when DESCRIPTION has already created
                            ' the field for that scope, so the description element has to come
                            ' first.
                            GetOrCreateCustomFieldFromDictionary(dictFields, scope).FieldValue = a.PRISATROValues(0)
                        End If
                    End If
            End Select
        Next

        ' When a fee was found, the last |-separated part of each FieldName is its scope, and that
        ' fee is removed so it is not also kept as a fee. A name with no suffix ends in its own
        ' text and removes a fee only if that text equals a fee key.
        For Each kvp As CustomField In dictFields.Values
            Dim temp() = kvp.FieldName.Split(New Char() {"|"c})
            Dim feeName = temp(temp.Length - 1)
            If dictFees.ContainsKey(feeName) Then
                dictFees.Remove(feeName)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Expresses the term in months. Years multiplies by 12, Months is used as it stands, and any
    ''' other duration gives 0. A term of 1 month gives 1 Month, 6 months gives 6 Months and 2 years
    ''' gives 24 Months.
    ''' </summary>
    Public Sub ResetPolicyTerms(pol As InsPolicy)
        Dim totalMonths As Integer = 0
        Select Case pol.TermDuration
            Case Duration.Years
                totalMonths = pol.Term * 12
            Case Duration.Months
                totalMonths = pol.Term
        End Select
        pol.PolicyTerm = String.Format("{0} Month{1}", totalMonths, If(totalMonths = 1, String.Empty, "s"))
    End Sub
    Public Sub New()
        ' The entries are upper case because ParseCustomFields compares them with upper-cased
        ' description words. Two-word entries are matched only against the description's first two
        ' words.
        Dim temp As New List(Of String)
        temp.Add("NSD")
        temp.Add("AAC")
        temp.Add("AHL")
        temp.Add("ROAD CLUB")
        temp.Add("ROADSIDE")
        temp.Add("ROAD SIDE")
        temp.Add("IAP")
        temp.Add("MEXICO")

        CustomFieldsList = temp
    End Sub

End Class
