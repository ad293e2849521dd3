''' <summary>
''' Converts a policyholder, company, agent and fee list into a flat list of TT2Element records,
''' each a key, a scope and one or more string values, and can render that list as text lines.
''' ConvertEverythingToTT2 calls the converters in a fixed order: policyholder first (person,
''' residency, auto policy, cars, drivers, violations, system tags), then company, agent, fees and
''' custom fields. Scopes are either the caller's scope or fixed or numbered ones such as car1,
''' drvN, excN, drvN:vioN, sys0 and mprN. Two fields carry state between calls: a per-driver
''' violation counter and a running count of matched custom fields.
''' </summary>
Public Class IPObjecttoTT2

    ''' <summary>
    ''' Fixed scope and value strings shared by the converters: car1 scopes the policy-level
    ''' coverage tags, drv1 scopes the residency and prior-insurance tags, sys0 scopes the system
    ''' tags, and Y/N and 0/1 are the flag and placeholder values.
    ''' </summary>
    Private CAR1 As String = "car1"
    Private DRV1 As String = "drv1"
    Private YES As String = "Y"
    Private NO As String = "N"
    Private ZERO As String = "0"
    Private ONE As String = "1"
    Private SYS0 As String = "sys0"

    ''' <summary>
    ''' Coverage values are uppercased before they are compared with this, so "None" and "none" both
    ''' match.
    ''' </summary>
    Private NONE As String = "NONE"
    ''' <summary>
    ''' Numbers each driver's violations from 1. ConvertDriverToTT2 resets it for each driver and
    ''' increments it once per violation, so the same value also becomes that driver's numofviols.
    ''' </summary>
    Private _ViolationCounter As Integer = 0

    ''' <summary>
    ''' Custom field names whose first word, or first two words, appear here become misc premium
    ''' entries. Entries are uppercase because names are uppercased before the lookup.
    ''' </summary>
    Dim CustomFieldsList As New List(Of String) From {"NSD", "AAC", "AHL", "ROAD CLUB", "ROADSIDE", "ROAD SIDE", _
                                                      "IAP", "MEXICO"}
    ''' <summary>
    ''' Incremented by ConvertCustomFieldsToTT2 for each matched field and read by
    ''' ConvertEverythingToTT2 for numofmiscpremiums, so the custom fields must be converted before
    ''' that total is built.
    ''' </summary>
    Dim customFieldsCount As Integer = 0

    ''' <summary>
    ''' Handles all object conversion to TT2
    ''' </summary>
    ''' <param name="ph">Policyholder Object</param>
    ''' <param name="co">Company Object</param>
    ''' <param name="ag">Agent Object</param>
    ''' <param name="fees">List of Fees</param>
    ''' <param name="scope">Scope to do globally</param>
    ''' <returns>Object as TT2 string</returns>
    Public Function ConvertEverythingToTT2String(ByVal ph As PolicyHolder, ByVal co As Company, ByVal ag As Agent, ByVal fees As List(Of Fee), ByVal scope As String) As String
        ' The whole element list is built first, so the text output follows the same order as
        ' ConvertEverythingToTT2.
        Dim tt2List As List(Of TT2Element) = Me.ConvertEverythingToTT2(ph, co, ag, fees, scope)
        Dim sb As New System.Text.StringBuilder
        ' The first line is a header row built from a TT2Element whose key, scope and four values
        ' are the literal column labels, so its layout matches every data line.
        sb.AppendLine(New TT2Element() With {.KeyName = "tagname", .Scope = "scope", .PRISATROValues = New String() {"value1", "value2", "value3", "value4"}}.ToString)
        For Each item In tt2List
            sb.AppendLine(item.ToString)
        Next
        Return sb.ToString
    End Function

    ''' <summary>
    ''' Handles all object conversion to TT2 output.
    ''' </summary>
    ''' <param name="ph">Policyholder Object</param>
    ''' <param name="co">Company Object</param>
    ''' <param name="ag">Agent Object</param>
    ''' <param name="fees">Fee Collection</param>
    ''' <param name="scope">Scope applied to all data elements.</param>
    ''' <returns>A collection of TT2Elements that can be output as TT2 string for IP to read.</returns>
    Public Function ConvertEverythingToTT2(ByVal ph As PolicyHolder, _
                                  ByVal co As Company, _
                                  ByVal ag As Agent, _
                                  ByVal fees As List(Of Fee), _
                                  ByVal scope As String) As List(Of TT2Element)
        ' Order matters: the fee count passed to the custom field step and the customFieldsCount
        ' it updates both feed the numofmiscpremiums element added last.
        Dim returnValue As New List(Of TT2Element)
        returnValue.AddRange(ConvertPolicyHolderToTT2(ph, scope))
        returnValue.AddRange(ConvertCompanyToTT2(co, scope))
        returnValue.AddRange(ConvertAgentToTT2(ag, scope))
        ' Fees are numbered mpr1 upward in list order.
        returnValue.AddRange(ConvertAgencyFeesToTT2(fees.ToArray, scope))
        ' Passing the fee count makes custom field premiums continue the mpr numbering; with 2
        ' fees, the first matched custom field becomes mpr3.
        returnValue.AddRange(ConvertCustomFieldsToTT2(fees.Count, ph.CustomFields.ToArray, scope))
        ' Total misc premiums equal the fees plus the matched custom fields; with 2 fees and 1
        ' match this is "3".
        returnValue.Add(NewTT2Element("numofmiscpremiums", scope, (fees.Count + customFieldsCount).ToString))
        Return returnValue
    End Function

    ''' <summary>
    ''' Handles all object conversion to TT2 output. In Cases where the scope is retricted to one object.
    ''' </summary>
    ''' <param name="ph">Policyholder Object</param>
    ''' <param name="scope">Scope applied to all data elements.</param>
    ''' <returns>A collection of TT2Elements that can be output as TT2 string for IP to read.</returns>
    Public Function ConvertPolicyHolderToTT2(ByVal ph As PolicyHolder, ByVal scope As String) As List(Of TT2Element)
        ' Policyholder elements use the caller's scope, except residency and prior-insurance tags,
        ' which always go to drv1.
        Dim returnValue As New List(Of TT2Element)
        returnValue.AddRange(ConvertPersonToTT2(ph.Insured, scope))
        ' Owners get residency status O and residency type H; renters get status R and no
        ' residency type tag.
        If ph.OwnsHome = True Then
            returnValue.Add(NewTT2Element("homeowner", scope, YES))
            returnValue.Add(NewTT2Element("residencystatus", DRV1, "O"))
            returnValue.Add(NewTT2Element("residencytype", DRV1, "H"))
        Else
            returnValue.Add(NewTT2Element("homeowner", scope, NO))
            returnValue.Add(NewTT2Element("residencystatus", DRV1, "R"))
        End If
        If ph.PreviouslyInsured = True Then
            returnValue.Add(NewTT2Element("priorinsurance", DRV1, YES))
            ' A previously insured holder is always reported with 6 months of prior coverage,
            ' otherwise 0.
            returnValue.Add(NewTT2Element("priormonthscovg", DRV1, "6"))
        Else
            returnValue.Add(NewTT2Element("priorinsurance", DRV1, NO))
            returnValue.Add(NewTT2Element("priormonthscovg", DRV1, ZERO))
        End If
        ' Policy number is trimmed and uppercased. The record ID is sent unchanged as the
        ' third-party quote id.
        returnValue.Add(NewTT2Element("policynum", scope, ph.PolicyNumber.Trim.ToUpper))

        '' Adding ThirdPartyQuoteID
        returnValue.Add(NewTT2Element("thirdpartyquoteid", scope, ph.RecordID))

        ' The lead source is only added when the referral source has non-blank text, but the value
        ' is sent untrimmed.
        If ph.ReferralSource.Trim.Length > 0 Then
            returnValue.Add(NewTT2Element("leadsource", scope, ph.ReferralSource))
        End If
        ' Only "AUTO" or "AUTOMOBILE" (any case) policy types add policy, car and driver elements;
        ' other types produce none.
        Select Case ph.PolicyType.ToUpper
            Case "AUTO", "AUTOMOBILE"
                returnValue.AddRange(ConvertAutoInsPolicyToTT2(ph.Policy, scope))
        End Select
        ' System tags use the insured's state and are appended at the end of the policyholder
        ' block.
        returnValue.AddRange(CreateSystemTags(ph.Insured.State))
        Return returnValue
    End Function

    ''' <summary>
    ''' Creates and applies the system tags to the load.
    ''' </summary>
    ''' <param name="AddressState"></param>
    ''' <returns><see cref="List(Of TT2Element)">List(Of TT2Element)</see></returns>
    Public Function CreateSystemTags(ByVal AddressState As String) As List(Of TT2Element)
        ' Produces the sys0 block that identifies the format and the time the load was created.
        Dim results As New List(Of TT2Element)
        results.Add(NewTT2Element("integformat", SYS0, "TurboTags2"))
        ' The version is one element carrying two values, "2" and "0".
        results.Add(NewTT2Element("integvers", SYS0, New String() {"2", ZERO}))
        ' Date and time come from IPTime.Now and are formatted with the current culture's short
        ' patterns.
        results.Add(NewTT2Element("filedate", SYS0, IPTime.Now.ToShortDateString))
        results.Add(NewTT2Element("filetime", SYS0, IPTime.Now.ToShortTimeString))
        results.Add(NewTT2Element("stateabbr", SYS0, AddressState))
        Return results
    End Function

    ''' <summary>
    ''' Handles conversion of person object values to TT2.
    ''' </summary>
    ''' <param name="p">Insured Object</param>
    ''' <param name="scope">Scope value to apply on all data elements.</param>
    ''' <returns><see cref="List(Of TT2Element)">List(Of TT2Element)</see></returns>
    Public Shared Function ConvertPersonToTT2(ByVal p As Person, ByVal scope As String) As List(Of TT2Element)
        ' This method is Shared, so it builds TT2Element objects directly instead of calling the
        ' instance helper NewTT2Element. Each of the eleven contact and address fields becomes a
        ' single-value element in the caller's scope.
        Dim returnValue As New List(Of TT2Element)
        Dim specialPremiums As New List(Of String)
        returnValue.Add(New TT2Element() With {.KeyName = "firstname", .Scope = scope, .PRISATROValues = New String() {p.FirstName}})
        returnValue.Add(New TT2Element() With {.KeyName = "lastname", .Scope = scope, .PRISATROValues = New String() {p.LastName}})
        returnValue.Add(New TT2Element() With {.KeyName = "homephone", .Scope = scope, .PRISATROValues = New String() {p.Phone}})
        returnValue.Add(New TT2Element() With {.KeyName = "workphone", .Scope = scope, .PRISATROValues = New String() {p.WorkPhone}})
        returnValue.Add(New TT2Element() With {.KeyName = "faxnumber", .Scope = scope, .PRISATROValues = New String() {p.FaxNumber}})
        returnValue.Add(New TT2Element() With {.KeyName = "cellphone", .Scope = scope, .PRISATROValues = New String() {p.CellPhone}})
        returnValue.Add(New TT2Element() With {.KeyName = "emailaddress", .Scope = scope, .PRISATROValues = New String() {p.EmailAddress}})
        returnValue.Add(New TT2Element() With {.KeyName = "address1", .Scope = scope, .PRISATROValues = New String() {p.Address1}})
        returnValue.Add(New TT2Element() With {.KeyName = "city", .Scope = scope, .PRISATROValues = New String() {p.City}})
        returnValue.Add(New TT2Element() With {.KeyName = "state", .Scope = scope, .PRISATROValues = New String() {p.State}})
        returnValue.Add(New TT2Element() With {.KeyName = "zipcode", .Scope = scope, .PRISATROValues = New String() {p.ZipCode}})
        Return returnValue
    End Function


    ''' <summary>
    ''' Gets the agent name and exports the information as a TT2 element.
    ''' </summary>
    ''' <param name="agent"></param>
    ''' <param name="scope"></param>
    Public Function ConvertAgentToTT2(ByVal agent As Agent, ByVal scope As String) As List(Of TT2Element)
        ' The agent's name is sent twice, as both csr and producer.
        Dim results As New List(Of TT2Element)
        results.Add(NewTT2Element("csr", scope, agent.Name))
        results.Add(NewTT2Element("producer", scope, agent.Name))
        Return results
    End Function

    ''' <summary>
    ''' Converts the name of the company to TT2 element.
    ''' </summary>
    ''' <param name="co"></param>
    ''' <param name="scope"></param>
    Function ConvertCompanyToTT2(co As Company, scope As String) As List(Of TT2Element)
        ' Only the company name is exported.
        Dim results As New List(Of TT2Element)
        results.Add(NewTT2Element("companyname", scope, co.coName))
        Return results
    End Function

    ''' <summary>
    ''' Converts the autoinsurancepolicy to a set of TT2Elements.
    ''' </summary>
    ''' <param name="pol">An autoinsurance policy</param>
    ''' <param name="scope">TT2 element scope</param>
    Public Function ConvertAutoInsPolicyToTT2(ByVal pol As AUPolicy, ByVal scope As String) As List(Of TT2Element)
        ' Policy-level tags use the caller's scope. Liability, uninsured, PIP and medpay coverages
        ' go to the fixed car1 scope. Physical-damage coverages are added per car under car1, car2
        ' and so on.
        Dim results As New List(Of TT2Element)
        results.Add(NewTT2Element("lineofinsurance", scope, "PersonalAuto"))
        results.Add(NewTT2Element("policytype", scope, "PersonalAuto"))
        ' efftime is added only when a valid effective date was written; it uses the current clock
        ' time from Date.Now, not IPTime.
        If AddDateIfValidTT2Tag(pol.EffectiveDate, "effdate", scope, results) = True Then
            results.Add(NewTT2Element("efftime", scope, New String() {Date.Now.ToLongTimeString}))
        End If
        ' numofcars, numofdrivers and numofexclusions appear here and again later: from Cars.Count
        ' after the car loop, and from ConvertDriversToTT2's own counts.
        results.Add(NewTT2Element("numofcars", scope, pol.NumOfCars))
        ' Drivers are split by their Excluded flag: non-excluded drivers count as drivers,
        ' excluded ones as exclusions.
        results.Add(NewTT2Element("numofdrivers", scope, pol.Drivers.Where(Function(x) x.Excluded = False).Count))
        results.Add(NewTT2Element("numofexclusions", scope, pol.Drivers.Where(Function(x) x.Excluded = True).Count))
        results.Add(NewTT2Element("term", scope, pol.Term))
        results.Add(NewTT2Element("coterm", scope, pol.Term))
        ''CarLevel
        results.Add(NewTT2Element("liab", CAR1, YES))
        ' Liability is always reported as present, with a placeholder premium of 1 for bodily
        ' injury and for property damage.
        results.Add(NewTT2Element("liabbi", CAR1, YES))
        results.Add(NewTT2Element("liabpd", CAR1, YES))
        results.Add(NewTT2Element("liabbipremium", CAR1, ONE))
        results.Add(NewTT2Element("liabpdpremium", CAR1, ONE))
        ' Split limits such as "25000/50000" become liablimits1 = 25 and liablimits2 = 50.
        results.AddRange(ConvertLimits(pol.LiabBILimits, CAR1, "liablimits1", "liablimits2"))
        ' Property damage is a single limit, so the whole string goes to ConvertLimitInteger;
        ' "25000" becomes liablimits3 = 25.
        results.Add(ConvertLimitInteger(pol.LiabPDLimits, CAR1, "liablimits3"))

        If pol.UseUninsBILimits = True Then
            results.Add(NewTT2Element("uninsbi", CAR1, YES))
            results.AddRange(ConvertLimits(pol.UninsBILimits, CAR1, "uninsbilimits1", "uninsbilimits2"))
        Else
            results.Add(NewTT2Element("uninsbi", CAR1, NO))
        End If

        ' This check uses the first character as stored, without uppercasing. "None" is skipped,
        ' but "none" passes and then becomes "None" inside ConvertLimitInteger because it is not
        ' numeric.
        If pol.UninsPDLimits.Length > 0 AndAlso pol.UninsPDLimits(0) <> "N" Then
            results.Add(NewTT2Element("uninspd", CAR1, YES))
            results.Add(ConvertLimitInteger(pol.UninsPDLimits, CAR1, "uninspdlimit"))
            results.Add(NewTT2Element("uninspdpremium", CAR1, ONE))
        Else
            results.Add(NewTT2Element("uninspd", CAR1, NO))
        End If
        ' PIP and medpay are uppercased first, so any value starting with n or N, such as "No" or
        ' "none", is treated as not carried; otherwise the raw limit text is sent unchanged.
        If pol.PIPLimit.Length > 0 AndAlso pol.PIPLimit.ToUpper()(0) <> "N" Then
            results.Add(NewTT2Element("pip", CAR1, YES))
            results.Add(NewTT2Element("pippremium", CAR1, ONE))
            results.Add(NewTT2Element("piplimit", CAR1, pol.PIPLimit))
            results.Add(NewTT2Element("copiplimit", CAR1, pol.PIPLimit))
        Else
            results.Add(NewTT2Element("pip", CAR1, NO))
        End If

        If pol.MedPayLimit.Length > 0 AndAlso pol.MedPayLimit.ToUpper()(0) <> "N" Then
            results.Add(NewTT2Element("medpay", CAR1, YES))
            results.Add(NewTT2Element("medpaypremium", CAR1, ONE))
            results.Add(NewTT2Element("medpaylimit", CAR1, pol.MedPayLimit))
            results.Add(NewTT2Element("comedpaylimit", CAR1, pol.MedPayLimit))
        Else
            results.Add(NewTT2Element("medpay", CAR1, NO))
        End If

        ' Only a true NonOwner flag adds a tag; false adds nothing.
        If pol.NonOwner = True Then
            results.Add(NewTT2Element("nonowner", scope, YES))
        End If



        ' Cars are numbered car1, car2, and so on in list order, and every car gets the insured's
        ' city and zip, also used as the garaging zip.
        Dim carct As Integer = 1
        For Each car As AUCar In pol.Cars
            results.AddRange(ConvertVehicleToTT2(car, "car" & carct, pol.Insured.City, pol.Insured.ZipCode))
            carct += 1
        Next
        results.Add(NewTT2Element("numofcars", scope, pol.Cars.Count))


        ' Driver elements use their own drvN/excN scopes; only the driver and exclusion totals use
        ' the caller's scope.
        results.AddRange(ConvertDriversToTT2(pol.Drivers, scope))

        Return results

    End Function

    ''' <summary>
    ''' Converts Driver information of the and assigns scope. Numbering is started from 1 by excluded and then included driver.
    ''' </summary>
    ''' <param name="drvrs">Collection of drivers.</param>
    ''' <param name="scope"></param>
    Function ConvertDriversToTT2(ByVal drvrs As List(Of AUDriver), ByVal scope As String) As List(Of TT2Element)
        ' Excluded and included drivers have separate counters, so [included, excluded, included]
        ' gives drv1, exc1, drv2.
        Dim results As New List(Of TT2Element)
        Dim drvCount As Integer = 1
        Dim excludedCt As Integer = 0
        Dim drvrCt As Integer = 0
        ' The violation counter is also reset per driver inside ConvertDriverToTT2.
        _ViolationCounter = 0
        For Each drvr As AUDriver In drvrs
            If drvr.Excluded Then
                excludedCt += 1
                results.AddRange(ConvertDriverToTT2(drvr, "exc" & excludedCt))
            Else
                drvrCt += 1
                results.AddRange(ConvertDriverToTT2(drvr, "drv" & drvrCt))
            End If
            drvCount += 1
        Next
        ' These totals come from the loop counters, so they match the numbered scopes just
        ' emitted.
        results.Add(NewTT2Element("numofdrivers", scope, drvrCt))
        results.Add(NewTT2Element("numofexclusions", scope, excludedCt))
        Return results
    End Function

    ''' <summary>
    ''' Converts limits field into two tt2 elements, or one element for limits that contain one value.
    ''' </summary>
    ''' <param name="limit"></param>
    ''' <param name="scope"></param>
    ''' <param name="limitKey1"></param>
    ''' <param name="limitKey2"></param>
    Private Function ConvertLimits(ByVal limit As String, ByVal scope As String, _
                                   ByVal limitKey1 As String, ByVal limitKey2 As String) As List(Of TT2Element)
        ' A value of "NONE" (any case) is sent as written under the first key only. Otherwise it
        ' is split on "/" and each part is converted to thousands.
        Dim results As New List(Of TT2Element)
        If limit.ToUpper = "NONE" Then
            results.Add(NewTT2Element(limitKey1, scope, limit))
        Else
            Dim limits() As String = limit.Split("/")
            results.Add(ConvertLimitInteger(limits(0), scope, limitKey1))
            ' A limit without "/" yields only the first key; any part after the second is ignored.
            If limits.Length > 1 Then
                results.Add(ConvertLimitInteger(limits(1), scope, limitKey2))
            End If
        End If
        Return results
    End Function

    ''' <summary>
    ''' Reduces the string to an int value divided by 1000.
    ''' </summary>
    ''' <param name="limit"></param>
    ''' <param name="scope"></param>
    ''' <param name="key"></param>
    Private Function ConvertLimitInteger(ByVal limit As String, ByVal scope As String, _
                                         ByVal key As String) As TT2Element
        ' Non-numeric input gives "None". Numbers of 1000 or more are divided by 1000; smaller
        ' numbers are sent as is, so "500" stays 500 and "100000" becomes 100.
        Dim limitNum As Integer = 0
        Dim returnValue As String = String.Empty
        Dim returnTag As TT2Element = Nothing
        If (Integer.TryParse(limit, limitNum)) Then
            If limitNum >= 1000 Then
                ' The division yields a Double that is converted back to Integer on assignment, so
                ' a non-multiple of 1000 is rounded rather than truncated.
                limitNum = limitNum / 1000
            End If
            returnValue = limitNum
        Else
            returnValue = "None"
        End If

        Return NewTT2Element(key, scope, returnValue)
    End Function

    ''' <summary>
    ''' Takes a AUCar object and a scope to convert the data to TT2 elements.
    ''' </summary>
    ''' <param name="car"></param>
    ''' <param name="scope"></param>
    Public Function ConvertVehicleToTT2(ByVal car As AUCar, ByVal scope As String, ByVal city As String, ByVal zipCode As String) As List(Of TT2Element)
        ' The city and zip come from the insured rather than the car. If any property access
        ' throws, the catch below ends conversion there and the elements added so far are still
        ' returned.
        Dim results As New List(Of TT2Element)
        Try
            results.Add(NewTT2Element("vin", scope, car.VIN))
            results.Add(NewTT2Element("maker", scope, car.Make))
            results.Add(NewTT2Element("model", scope, car.Model))
            results.Add(NewTT2Element("year", scope, car.Year))
            results.Add(NewTT2Element("city", scope, city))
            results.Add(NewTT2Element("zipcode", scope, zipCode))
            results.Add(NewTT2Element("garagingzipcode", scope, zipCode))

            ' Each optional coverage is reported only when its Use flag is set and its value is
            ' neither "0" nor "NONE" (any case). Otherwise only a single N tag is added.
            If car.UseCollDed = True AndAlso car.CollDed <> ZERO AndAlso car.CollDed.ToUpper <> NONE Then
                results.Add(NewTT2Element("coll", scope, YES))
                results.Add(NewTT2Element("collded", scope, car.CollDed))
                results.Add(NewTT2Element("cocollded", scope, car.CollDed))
                results.Add(NewTT2Element("collpremium", scope, ONE))
            Else
                results.Add(NewTT2Element("coll", scope, NO))
            End If
            If car.UseCompDed = True AndAlso car.CompDed <> ZERO AndAlso car.CompDed.ToUpper <> NONE Then
                results.Add(NewTT2Element("comp", scope, YES))
                results.Add(NewTT2Element("compded", scope, car.CompDed))
                results.Add(NewTT2Element("cocompded", scope, car.CompDed))
                results.Add(NewTT2Element("comppremium", scope, ONE))
            Else
                results.Add(NewTT2Element("comp", scope, NO))
            End If
            ' Rental and towing send their limit once, while collision and comprehensive send the
            ' deductible twice, under the plain and the co-prefixed key.
            If car.UseRentalLimit = True AndAlso car.RentalLimit <> ZERO AndAlso car.RentalLimit.ToUpper <> NONE Then
                results.Add(NewTT2Element("rental", scope, YES))
                results.Add(NewTT2Element("rentallimit", scope, car.RentalLimit))
                results.Add(NewTT2Element("rentalpremium", scope, ONE))
            Else
                results.Add(NewTT2Element("rental", scope, NO))
            End If
            If car.UseTowingLimit = True AndAlso car.TowingLimit <> ZERO AndAlso car.TowingLimit.ToUpper <> NONE Then
                results.Add(NewTT2Element("towing", scope, YES))
                results.Add(NewTT2Element("towinglimit", scope, car.TowingLimit))
                results.Add(NewTT2Element("towingpremium", scope, ONE))
            Else
                results.Add(NewTT2Element("towing", scope, NO))
            End If
            ' Custom equipment value is always sent, under both the plain and the co-prefixed key.
            results.Add(NewTT2Element("customequipvalue", scope, car.CustomEquipValue))
            results.Add(NewTT2Element("cocustomequipvalue", scope, car.CustomEquipValue))
        Catch ex As Exception

        End Try

        Return results
    End Function

    ''' <summary>
    ''' Takes a AUDriver object and converts it into TT2 elements and assigns a numbered scope passed in the parameters.
    ''' </summary>
    ''' <param name="drvr"></param>
    ''' <param name="scope"></param>
    Function ConvertDriverToTT2(ByVal drvr As AUDriver, ByVal scope As String) As List(Of TT2Element)
        ' Resets the violation counter so this driver's violations are numbered from 1, producing
        ' scopes like drv1:vio1.
        Dim results As New List(Of TT2Element)
        _ViolationCounter = 0
        ' The date of birth is added only when it differs from IPTime.InvalidDate.
        AddDateIfValidTT2Tag(drvr.DOB, "dob", scope, results)
        If drvr.Marital.Length > 0 Then
            ' Only the first character of the marital status is sent; an empty value adds no tag.
            results.Add(NewTT2Element("marital", scope, drvr.Marital(0).ToString))
        End If

        ' Blank or "Other" relations become "R". Any other relation is reduced to its first
        ' character, so "Spouse" becomes "S".
        If IsDBNull(drvr.Relation) OrElse drvr.Relation.Trim.Length = 0 OrElse drvr.Relation = "Other" Then
            results.Add(NewTT2Element("relation", scope, "R"))
        Else
            results.Add(NewTT2Element("relation", scope, drvr.Relation(0).ToString))
        End If

        ' Sex is always reduced to its first character, which requires a non-empty value.
        results.Add(NewTT2Element("sex", scope, drvr.Sex(0).ToString))
        results.Add(NewTT2Element("firstname", scope, drvr.FirstName))
        results.Add(NewTT2Element("lastname", scope, drvr.LastName))
        results.Add(NewTT2Element("ssn", scope, drvr.SSN))
        results.Add(NewTT2Element("drvlicensenumber", scope, drvr.DrvLicenseNumber))
        results.Add(NewTT2Element("statelicensed", scope, drvr.StateLicensed))
        ' Employment status and months suspended are fixed values for every driver.
        results.Add(NewTT2Element("employed", scope, "E"))
        results.AddRange(ConvertDriverLicensePeriodToTT2(drvr, scope))
        results.Add(NewTT2Element("monthssuspended", scope, "60"))
        Dim currentIndex As Integer = -1
        ' IndustryNames and IndustryChars are parallel arrays: the position of an exact match in
        ' the names gives the code. No tag is added when there is no match. Occupation uses the
        ' same lookup.
        currentIndex = Array.IndexOf(PRISATRO.Utilities.PRISATROConstants.IndustryNames, drvr.IndustryDesc)
        If currentIndex > -1 Then
            results.Add(NewTT2Element("industryoccupation", scope, PRISATRO.Utilities.PRISATROConstants.IndustryChars(currentIndex)))
        End If
        currentIndex = -1
        currentIndex = Array.IndexOf(PRISATRO.Utilities.PRISATROConstants.OccupationNames, drvr.Occupation)
        If currentIndex > -1 Then
            results.Add(NewTT2Element("occupation", scope, PRISATRO.Utilities.PRISATROConstants.OccupationChars(currentIndex)))
        End If
        Dim charEducationLvl As String = String.Empty
        ' Maps education codes to one-letter levels. An unlisted code leaves the value empty, and
        ' the educationlevel tag is still added with that empty value.
        Select Case drvr.EducationLevel
            Case "1YCOL", "2YCOL", "3YCOL", "4YCOL", "SOCOL" 'Some College
                charEducationLvl = "C"
            Case "BA", "BS"
                charEducationLvl = "B"
            Case "MS"
                charEducationLvl = "S"
            Case "PHD"
                charEducationLvl = "P"
            Case "MD", "DDS", "DVM"
                charEducationLvl = "M"
            Case "JD"
                charEducationLvl = "L"
            Case "LTHSD"
                charEducationLvl = "N"
            Case "HS", "GED"
                charEducationLvl = "H"
            Case "AS"
                charEducationLvl = "A"
            Case "VT" 'Vocational school
                charEducationLvl = "V"
        End Select
        results.Add(NewTT2Element("educationlevel", scope, charEducationLvl))
        ' SR22 tags come before the violations, and the numofviols total follows the last
        ' violation.
        results.AddRange(CreateDriverSR22ToTT2(drvr, scope))
        For Each violation In drvr.Violations
            _ViolationCounter += 1
            results.AddRange(ConvertViolationToTT2(violation, scope, _ViolationCounter, drvr.StateLicensed))
        Next
        results.Add(NewTT2Element("numofviols", scope, _ViolationCounter))
        Return results
    End Function

    ''' <summary>
    ''' Converts the violation objects to a set of TT2 elements.
    ''' </summary>
    ''' <param name="vio">A Violation Object</param>
    ''' <param name="scope">TT2 element scope</param>
    ''' <param name="violationNumber"></param>
    ''' <returns>Collection of TT2 Elements for each driver</returns>
    Public Function ConvertViolationToTT2(ByVal vio As Violation, ByVal scope As String, ByVal violationNumber As Integer, ByVal violationCodeFlag As String) As List(Of TT2Element)
        ' The violation code table is chosen by the driver's licensing state, passed in as
        ' violationCodeFlag. The code is looked up by the violation's name within that table.
        Dim results As New List(Of TT2Element)
        Dim vioFlag As ViolationCodes.ViolationCodesFlag = ViolationCodes.GetFlagByState(violationCodeFlag)
        ' Every element of one violation shares a scope such as drv2:vio3 built from the driver
        ' scope and violation number.
        results.Add(NewTT2Element("violattr1", CreateViolationScope(scope, violationNumber), vio.Attribute1))
        results.Add(NewTT2Element("violattr2", CreateViolationScope(scope, violationNumber), vio.Attribute2))
        results.Add(NewTT2Element("violdate", CreateViolationScope(scope, violationNumber), vio.ViolationDate.ToShortDateString))
        Dim violationCode As ViolationCode = ViolationCodes.GetViolationCodeByDescription(vio.Name, vioFlag)
        ' When no code matches the name, violcode is still sent with an empty value, so each
        ' violation always yields four elements.
        If violationCode IsNot Nothing Then
            results.Add(NewTT2Element("violcode", CreateViolationScope(scope, violationNumber), violationCode.Number))
        Else
            results.Add(NewTT2Element("violcode", CreateViolationScope(scope, violationNumber), String.Empty))
        End If
        Return results
    End Function

    ''' <summary>
    ''' Joins the driver scope and the violation number, for example "exc1" and 2 give "exc1:vio2".
    ''' </summary>
    Private Function CreateViolationScope(ByVal scope As String, ByVal count As Integer) As String
        Return scope & ":vio" & count
    End Function

    Function ConvertLienholderToTT2(lh As LienHolder, scope As String) As List(Of TT2Element)
        ' The address is treated as lines, with the last line split on commas. For "1 Main St",
        ' "Suite 4" and "Town, ST, 12345" the result is addr1 "1 Main St", addr2 "Suite 4", city
        ' "Town", state "ST" and zip "12345".
        Dim returnValue As New List(Of TT2Element)
        Dim arrayAddress() As String = lh.Address.Split(vbCrLf)

        ' Trim removes spaces and any leftover line-break characters from each part.
        If UBound(arrayAddress) >= 0 Then returnValue.Add(NewTT2Element("lienholderaddr1", scope, arrayAddress(0).Trim))
        ' A second address line is only taken when there are at least three lines; with two lines
        ' the second is read as city, state and zip.
        If UBound(arrayAddress) >= 2 Then returnValue.Add(NewTT2Element("lienholderaddr2", scope, arrayAddress(1).Trim))
        ' With a single line, no city, state or zip tags are produced.
        If UBound(arrayAddress) >= 1 Then
            arrayAddress = Split(arrayAddress(UBound(arrayAddress)), ",", , CompareMethod.Text)
            If UBound(arrayAddress) >= 0 Then returnValue.Add(NewTT2Element("lienholdercity", scope, arrayAddress(0).Trim))
            If UBound(arrayAddress) >= 1 Then returnValue.Add(NewTT2Element("lienholderstate", scope, arrayAddress(1).Trim))
            If UBound(arrayAddress) >= 2 Then returnValue.Add(NewTT2Element("lienholderzip", scope, arrayAddress(2).Trim))
        End If

        returnValue.Add(NewTT2Element("lienholdername", scope, lh.LienName))
        returnValue.Add(NewTT2Element("lienholderphone", scope, lh.Phone))
        returnValue.Add(NewTT2Element("lienholderfaxnum", scope, lh.Fax))
        returnValue.Add(NewTT2Element("lienholdertype", scope, lh.LienType))
        Return returnValue
    End Function

    Private Function ConvertDriverLicensePeriodToTT2(ByVal drvr As AUDriver, ByVal scope As String) As List(Of TT2Element)
        ' Each license period bucket maps to a fixed month count: 0 for new, 6 for under a year,
        ' 18 for 1-2 years and 30 for 2-3 years. Longer periods are derived from the date of
        ' birth. An unlisted text adds no tags.
        Dim returnValue As New List(Of TT2Element)
        If drvr.LicensePeriod = "New Lic" Then
            returnValue.AddRange(CreateMonthsLicensedTT2Elements(scope, ZERO))
        ElseIf drvr.LicensePeriod = "< 1 Year" Then
            returnValue.AddRange(CreateMonthsLicensedTT2Elements(scope, "6"))
        ElseIf drvr.LicensePeriod = "1-2 Years" Then
            returnValue.AddRange(CreateMonthsLicensedTT2Elements(scope, "18"))
        ElseIf drvr.LicensePeriod = "2-3 Years" Then
            returnValue.AddRange(CreateMonthsLicensedTT2Elements(scope, "30"))
        ElseIf drvr.LicensePeriod = "> 3 Years" Then
            returnValue.AddRange(CreateMonthsLicensedTT2Elements(scope, GetMonthsLicensed(drvr.DOB).ToString))
        ElseIf drvr.LicensePeriod = "Not Lic" Then
            ' Unlicensed drivers also get licensed and licensedstate set to N.
            returnValue.AddRange(CreateMonthsLicensedTT2Elements(scope, ZERO))
            returnValue.Add(NewTT2Element("licensed", scope, NO))
            returnValue.Add(NewTT2Element("licensedstate", scope, NO))
        End If
        Return returnValue
    End Function

    Private Function CreateMonthsLicensedTT2Elements(scope As String, value As String) As List(Of TT2Element)
        ' The same months value is always written to both the monthslicensed and
        ' monthslicensedstate keys.
        Dim returnValue As New List(Of TT2Element)
        returnValue.Add(NewTT2Element("monthslicensed", scope, value))
        returnValue.Add(NewTT2Element("monthslicensedstate", scope, value))
        Return returnValue
    End Function

    ''' <summary>
    ''' Returns the months licensed counted from age 16. If the DOB is null, or the result is less than 36 months,
    ''' the default value of 37 months is returned.
    ''' </summary>
    ''' <param name="dob"></param>
    Private Function GetMonthsLicensed(dob As Date) As Integer
        ' Subtracting 192 (16 years × 12) from the age in months gives months since age 16. A DOB
        ' 30 years ago gives 360 − 192 = 168, while 18 years ago gives 24, which is under 36, so
        ' 37 is returned.
        If IsDBNull(dob) Then
            Return 37 'months
        Else
            Dim diffMonths As Integer = DateDiff(DateInterval.Month, dob, Today) - 192 'months
            If diffMonths >= 36 Then
                Return diffMonths
            Else
                Return 37 'months
            End If
        End If

    End Function

    ''' <summary>
    ''' Disaggregates the SR22 data to TT2 to be used by AMIT/QuoteRayterProcess
    ''' </summary>
    ''' <param name="drvr"></param>
    ''' <param name="scope"></param>
    Private Function CreateDriverSR22ToTT2(ByVal drvr As AUDriver, ByVal scope As String) As List(Of TT2Element)
        ' SR22 tags are only produced for drivers who are not excluded and have the SR22 flag set.
        Dim results As New List(Of TT2Element)
        If Not drvr.Excluded AndAlso drvr.SR22 Then
            results.Add(NewTT2Element("sr22", scope, YES))
            results.Add(NewTT2Element("sr22casenum", scope, drvr.SR22CaseNumber))
            results.Add(NewTT2Element("sr22date", scope, drvr.SR22Date.ToShortDateString))
            results.Add(NewTT2Element("sr22state", scope, drvr.SR22State))
            'SR22Reasons should be mapped from the list in PolicyConstants.SR22Reasons list
            Dim sr22Reason As String = String.Empty
            ' Known reasons map to one-letter codes, with "No Insurance" sent as N. Any other text
            ' is sent as the full word "Other".
            Select Case drvr.SR22Reason
                Case "No Insurance"
                    sr22Reason = NO
                Case "Accident with Death"
                    sr22Reason = "A"
                Case "Accident with No Insurance"
                    sr22Reason = "I"
                Case "Multiple Reckless/Majors"
                    sr22Reason = "M"
                Case "Drug/Alcohol Related"
                    sr22Reason = "D"
                Case "Mandatory Insurance Supervision"
                    sr22Reason = "S"
                Case Else
                    sr22Reason = "Other"
            End Select
            results.Add(NewTT2Element("sr22reason", scope, sr22Reason))
        End If
        Return results
    End Function

    ''' <summary>
    ''' Used to convert Fees into MPRs.
    ''' </summary>
    ''' <param name="fees">Collection of fees to be inverted into TT2 elements.</param>
    ''' <returns>List of TT2 Elements that are connected to the policy holder.</returns>
    ''' <remarks>Will bronk if more than 33 fees are added.</remarks>
    Public Function ConvertAgencyFeesToTT2(ByVal fees() As Fee, ByVal encompassingScope As String) As List(Of TT2Element)
        ' Fees are numbered from 1 in array order, each getting its own mprN scope.
        Dim results As New List(Of TT2Element)
        Dim feeCount As Integer = 1
        For Each fee As Fee In fees
            results.AddRange(ConvertAgencyFeeToTT2(fee, feeCount))
            feeCount += 1
        Next
        Return results
    End Function
    Public Function ConvertAgencyFeeToTT2(ByVal fee As Fee, ByVal feeCount As Integer) As List(Of TT2Element)
        ' Every fee applies to the down payment and the policy. The remaining fields are fixed
        ' values, including a literal originalsavedate; only amount and description come from the
        ' fee.
        Dim results As New List(Of TT2Element)
        Dim premiumScope As String = "mpr" & feeCount
        results.Add(NewTT2Element("amount", premiumScope, fee.Amount))
        results.Add(NewTT2Element("description", premiumScope, fee.Name))
        results.Add(NewTT2Element("applytodownpayment", premiumScope, YES))
        results.Add(NewTT2Element("applytopolicy", premiumScope, YES))
        results.Add(NewTT2Element("customaddincode", premiumScope, ZERO))
        results.Add(NewTT2Element("custommethodcode", premiumScope, ZERO))
        results.Add(NewTT2Element("customproviderid", premiumScope, ZERO))
        results.Add(NewTT2Element("exclusioncode", premiumScope, ZERO))
        results.Add(NewTT2Element("originalsavedate", premiumScope, "04/07/3000"))
        results.Add(NewTT2Element("percentoftotal", premiumScope, NO))
        results.Add(NewTT2Element("percentoftotalamount", premiumScope, ZERO))
        results.Add(NewTT2Element("premiumamount", premiumScope, ZERO))
        results.Add(NewTT2Element("restructurefield", premiumScope, NO))
        results.Add(NewTT2Element("units", premiumScope, ONE))
        results.Add(NewTT2Element("usessecondarydata", premiumScope, NO))
        Return results
    End Function

    Public Function ConvertCustomFieldsToTT2(ByVal feeCount As Integer, ByVal CustomFields() As CustomField, ByVal encompassingScope As String) As List(Of TT2Element)
        ' Matched custom fields continue the mpr numbering after the fees: with 2 fees, the first
        ' match is mpr3.
        Dim results As New List(Of TT2Element)
        Dim MaxFeecount As Integer = feeCount + 1
        For Each item In CustomFields
            ' Names are trimmed and uppercased, then matched by first word or first two words.
            ' "Road Club Fee" fails on "ROAD" but matches on "ROAD CLUB"; a name with no space
            ' must match the list exactly.
            Dim field As String = item.FieldName.Trim.ToUpper
            Dim fieldSplt() As String = field.Split(" ")
            Dim ct As Boolean = CustomFieldsList.Contains(fieldSplt(0))

            If fieldSplt.Length > 1 Then
                ct = ct OrElse CustomFieldsList.Contains(fieldSplt(0) & " " & fieldSplt(1))
            End If

            ' Unmatched fields are skipped without using an mpr number.
            If ct Then
                results.AddRange(ConvertCustomFieldToTT2(item, MaxFeecount))
                MaxFeecount += 1
                customFieldsCount += 1
            End If

        Next


        Return results
    End Function

    Public Function ConvertCustomFieldToTT2(ByVal customField As CustomField, ByVal customFieldCount As Integer) As List(Of TT2Element)
        Dim results As New List(Of TT2Element)
        Dim premiumScope As String = "mpr" & customFieldCount
        ' The field name is split on "|": the part before the first "|" becomes the description in
        ' its original case. The apply flags are Y only when a "|" is present, so "NSD Fee|1"
        ' yields description "NSD Fee" with both flags Y.
        Dim customFields() As String = customField.FieldName.Split("|")
        ' The field's value becomes the premium amount.
        results.Add(NewTT2Element("amount", premiumScope, customField.FieldValue))
        results.Add(NewTT2Element("description", premiumScope, customFields(0)))
        results.Add(NewTT2Element("applytodownpayment", premiumScope, IIf(customFields.Count > 1, YES, NO)))
        results.Add(NewTT2Element("applytopolicy", premiumScope, IIf(customFields.Count > 1, YES, NO)))
        results.Add(NewTT2Element("applytodriver", premiumScope, NO))
        results.Add(NewTT2Element("applytovehicle", premiumScope, NO))
        results.Add(NewTT2Element("customaddincode", premiumScope, ZERO))
        results.Add(NewTT2Element("custommethodcode", premiumScope, ZERO))
        results.Add(NewTT2Element("customproviderid", premiumScope, ZERO))
        results.Add(NewTT2Element("exclusioncode", premiumScope, ZERO))
        results.Add(NewTT2Element("originalsavedate", premiumScope, "04/07/3000"))
        results.Add(NewTT2Element("percentoftotal", premiumScope, NO))
        results.Add(NewTT2Element("percentoftotalamount", premiumScope, ZERO))
        results.Add(NewTT2Element("premiumamount", premiumScope, ZERO))
        results.Add(NewTT2Element("restructurefield", premiumScope, NO))
        results.Add(NewTT2Element("units", premiumScope, ONE))
        results.Add(NewTT2Element("usessecondarydata", premiumScope, NO))

        Return results
    End Function

    Private Function NewTT2Element(key As String, scope As String, ParamArray values() As String)
        ' The ParamArray lets callers pass one value or several. Integer arguments such as counts
        ' are converted to strings implicitly at the call site.
        Return New TT2Element() With {.KeyName = key, .Scope = scope, .PRISATROValues = values}
    End Function

    Private Function AddDateIfValidTT2Tag(ByVal d As Date, ByVal key As String, ByVal scope As String, _
                                          ByRef tt2s As List(Of TT2Element)) As Boolean
        ' Only the date part is compared with IPTime.InvalidDate, and the Boolean result lets
        ' callers add dependent tags, such as efftime, only when the date was written.
        If d.Date <> IPTime.InvalidDate.Date Then
            tt2s.Add(NewTT2Element(key, scope, d.ToShortDateString))
            Return True
        End If
        Return False
    End Function

End Class
