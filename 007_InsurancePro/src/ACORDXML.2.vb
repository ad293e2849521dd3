' Builds an ACORD XML quote-inquiry request for a personal auto or homeowner policy from a
' PolicyHolder, and classifies incoming ACORD files by their first service message. ToACORDXML
' drives the build: it creates the ACORD root shell, adds the sign-on block, then picks the auto
' or home branch from the holder's PolicyType. Each branch nests producer, insured, policy,
' line-of-business and location elements made by overridable Create methods that subclasses can
' replace one at a time. Every element is created from the single _XMLDoc field, and IDBase
' supplies the numeric suffix that ties driver, vehicle, dwelling and location ids together.
' Shared helpers for addresses and code mapping need no instance, and the Deserialize methods read
' insured data back through XPath.
Imports System.IO
Imports System.Xml
Imports System.Xml.XPath
Imports PRISATRO.Utilities
Imports InsurancePro.ACORD

''' <summary>
''' The request builder keeps its state in three places: the holder it reads from, the document it
''' writes into and the id offset. Subclasses override the Create methods to change single sections
''' without touching the order set in ToACORDXML.
''' </summary>
Public Class ACORDXML
    ''' <summary>
    ''' Source of all policy, insured, driver and vehicle data read by the Create methods; set once
    ''' by a constructor.
    ''' </summary>
    Protected _PolicyHolder As PolicyHolder = Nothing
    ''' <summary>
    ''' Owner document for every element created here; elements from another XmlDocument could not
    ''' be appended to it, so all helpers receive this same instance.
    ''' </summary>
    Protected _XMLDoc As XmlDocument = Nothing
    ''' <summary>
    ''' Sign-on block built against the same _XMLDoc so its element can be appended under the ACORD
    ''' root.
    ''' </summary>
    Public Property SignOn As ACORDXMLSignonRq
    ''' <summary>
    ''' Offset added to generated ids: the location is LOC{IDBase}, the dwelling id is IDBase, and
    ''' drivers and vehicles get Drv/Veh plus index plus IDBase. With IDBase 0 and two drivers the
    ''' ids are Drv0 and Drv1, and every vehicle points at LOC0.
    ''' </summary>
    Public Property IDBase As Integer
    ''' <summary>
    ''' Normal construction for building a request: a fresh document, the given holder, a sign-on
    ''' block tied to that document and ids starting at 0.
    ''' </summary>
    Public Sub New(ByVal PHolder As PolicyHolder)
        _XMLDoc = New XmlDocument
        _PolicyHolder = PHolder
        SignOn = New ACORDXMLSignonRq(_XMLDoc)
        IDBase = 0
    End Sub
    ''' <summary>
    ''' Same setup with no holder; ToACORDXML reads _PolicyHolder.PolicyType, so a holder has to be
    ''' supplied through a subclass before building.
    ''' </summary>
    Public Sub New()
        _XMLDoc = New XmlDocument
        _PolicyHolder = Nothing
        SignOn = New ACORDXMLSignonRq(_XMLDoc)
        IDBase = 0
    End Sub
    ''' <summary>
    ''' File-based construction: no document and no sign-on block are created, only the holder
    ''' returned by XMLToPolicyHolder.
    ''' </summary>
    Public Sub New(ByVal strFilename As String)

        _XMLDoc = Nothing
        ' XMLToPolicyHolder returns Nothing on every path, so _PolicyHolder ends up Nothing here.
        _PolicyHolder = XMLToPolicyHolder(strFilename)

        SignOn = Nothing
        IDBase = 0
    End Sub
    ''' <summary>
    ''' Assembles the whole request in order: declaration and root shell, SignOn, then
    ''' InsuranceSvcRq holding one quote inquiry. The root is attached to _XMLDoc only at the end,
    ''' and each call appends another declaration and root, so build once per instance.
    ''' </summary>
    Public Overridable Function ToACORDXML() As XmlDocument

        ' Passed ByRef so that a Nothing document is replaced by a new one inside the shell method
        ' and the new instance is stored back into _XMLDoc.
        Dim acordXML As XmlElement = CreateACORDXMLShell(_XMLDoc)
        acordXML.AppendChild(SignOn.ToACORDXML())
        Dim insSvcRq As XmlElement = _XMLDoc.CreateElement("InsuranceSvcRq", Nothing)
        ' Matching is case-insensitive on "AUTO" and "HOME OWNER"; any other type leaves
        ' InsuranceSvcRq empty but still present.
        Select Case _PolicyHolder.PolicyType.ToUpper()

            Case "AUTO" : insSvcRq.AppendChild(CreatePersAutoPolicyQuoteInqRq(_XMLDoc))
            Case "HOME OWNER" : insSvcRq.AppendChild(CreatePersHomePolicyQuoteInqRq(_XMLDoc))
            Case Else
        End Select
        acordXML.AppendChild(insSvcRq)
        ' The root goes in after the declaration that the shell method already appended, giving
        ' the declaration-then-ACORD order an XML file needs.
        _XMLDoc.AppendChild(acordXML)
        Return _XMLDoc

    End Function

    ''' <summary>
    ''' Appends the XML declaration to the document at once but returns the ACORD root unattached;
    ''' the caller fills it and appends it last.
    ''' </summary>
    Protected Overridable Function CreateACORDXMLShell(ByRef xmldoc As XmlDocument) As XmlElement
        If xmldoc Is Nothing Then xmldoc = New XmlDocument
        xmldoc.AppendChild(xmldoc.CreateXmlDeclaration("1.0", "utf-8", String.Empty))
        Dim acordXML As XmlElement = xmldoc.CreateElement("ACORD")
        ' The prefix attributes are created in the reserved xmlns namespace so they serialize as
        ' xmlns:xsi and xmlns:xsd declarations rather than ordinary attributes.
        Dim a As XmlAttribute = xmldoc.CreateAttribute("xmlns", "xsi", "http://www.w3.org/2000/xmlns/")
        a.Value = "http://www.w3.org/2001/XMLSchema-instance"
        acordXML.Attributes.Append(a)
        a = xmldoc.CreateAttribute("xmlns", "xsd", "http://www.w3.org/2000/xmlns/")
        a.Value = "http://www.w3.org/2001/XMLSchema"
        acordXML.Attributes.Append(a)
        Return acordXML
    End Function
    ''' <summary>
    ''' Home quote inquiry; child order is timestamp, currency, Producer, InsuredOrPrincipal,
    ''' PersPolicy, line of business, then Location. The Location id LOC{IDBase} matches the Dwell
    ''' LocationRef written in CreatePersHomeLineBusiness.
    ''' </summary>
    Protected Overridable Function CreatePersHomePolicyQuoteInqRq(ByVal xmldoc As XmlDocument) As XmlElement

        Dim ppHomePolQtInq As XmlElement = xmldoc.CreateElement("PersHomePolicyQuoteInqRq")
        ' Local time in sortable form with a literal T, for example 2 p.m. gives ...T14:00:00; no
        ' offset is written.
        ppHomePolQtInq.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "TransactionRequestDt", LocalTime().ToString("yyyy-MM-ddTHH:mm:ss")))
        ppHomePolQtInq.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "CurCd", "USAD"))
        ppHomePolQtInq.AppendChild(CreateProducerXML(xmldoc))
        ppHomePolQtInq.AppendChild(CreateInsuredOrPrincipal(xmldoc))
        ppHomePolQtInq.AppendChild(CreatePersPolicy(xmldoc))
        ppHomePolQtInq.AppendChild(CreatePersHomeLineBusiness(xmldoc))

        ' Address2 is only used when Address1 is present, so a lone second line is dropped; an
        ' empty list still yields an Addr with type, city, state and zip.
        Dim addr As New List(Of String)
        If Not String.IsNullOrEmpty(_PolicyHolder.Policy.Insured.Address1) Then
            addr.Add(_PolicyHolder.Policy.Insured.Address1)
            If Not String.IsNullOrEmpty(_PolicyHolder.Policy.Insured.Address2) Then
                addr.Add(_PolicyHolder.Policy.Insured.Address2)
            End If
        End If

        ' The home branch takes the insured from _PolicyHolder.Policy.Insured and marks it as the
        ' physical-risk address; County is always empty, so CreateAddr omits it.
        ppHomePolQtInq.AppendChild(CreateLocation(xmldoc, String.Format("LOC{0}", IDBase), ACORD.Addr.AddressTypes.PhysicalRisk.ToString(), addr.ToArray, _PolicyHolder.Policy.Insured.City, String.Empty, _PolicyHolder.Policy.Insured.State, _PolicyHolder.Policy.Insured.ZipCode))

        Return ppHomePolQtInq
    End Function

    ''' <summary>
    ''' Hook for subclasses that need a different element name for the home line of business.
    ''' </summary>
    Protected Overridable Function GetHomeLineBusinessElementName() As String
        Return "HomeLineBusiness"
    End Function
    ''' <summary>
    ''' Writes one Dwell with optional Construction and five coverages: dwelling (limit plus
    ''' deductible), personal property, loss of use, personal liability and medical payments. The
    ''' Policy is assigned to an HOPolicy, so this is only valid for homeowner holders.
    ''' </summary>
    Protected Overridable Function CreatePersHomeLineBusiness(ByVal xmldoc As XmlDocument) As XmlElement

        Dim homeLineBusiness As XmlElement = xmldoc.CreateElement(GetHomeLineBusinessElementName)
        Dim policy As HOPolicy = _PolicyHolder.Policy
        Dim dwell As XmlElement = xmldoc.CreateElement("Dwell")
        homeLineBusiness.AppendChild(dwell)
        ' The Dwell id and LocationRef both derive from IDBase, linking it to the Location
        ' appended later by CreatePersHomePolicyQuoteInqRq.
        dwell.SetAttribute("id", IDBase)
        dwell.SetAttribute("LocationRef", String.Format("LOC{0}", IDBase))
        ' Construction is written when either the type text or the year is present; with only a
        ' year it holds just YearBuilt.
        If (Not String.IsNullOrEmpty(policy.Construction)) OrElse (Not String.IsNullOrEmpty(policy.YearOfConstruction)) Then
            Dim construction As XmlElement = xmldoc.CreateElement("Construction")
            dwell.AppendChild(construction)
            If Not String.IsNullOrEmpty(policy.Construction) Then
                ' Case-insensitive mapping from display text to ConstructionType names; unmatched
                ' text writes no ConstructionCd, and the enum name is emitted via ToString, not
                ' GetConstructionTypeCode.
                Select Case policy.Construction.ToUpper
                    Case "BRICK VENEER" : construction.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "ConstructionCd", ConstructionType.BrkVen.ToString))
                    Case "HOLLOW BRICK" : construction.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "ConstructionCd", ConstructionType.BrkCom.ToString))
                    Case "MASONRY" : construction.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "ConstructionCd", ConstructionType.MY.ToString))
                    Case "SOLID BRICK" : construction.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "ConstructionCd", ConstructionType.BrkSol.ToString))
                    Case "STUCCO" : construction.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "ConstructionCd", ConstructionType.StuccoF.ToString))
                    Case "WOOD FRAME" : construction.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "ConstructionCd", ConstructionType.Wood.ToString))
                    Case "OTHER" : construction.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "ConstructionCd", ConstructionType.OT.ToString))
                End Select
            End If

            ' Called with the Construction parent, so the helper appends YearBuilt itself rather
            ' than returning it.
            XMLHelper.StringCreateSimpleElement(xmldoc, construction, "YearBuilt", policy.YearOfConstruction, False)
        End If

        ' One Coverage and one Limit are reused for all five coverages; each ToACORDXML call must
        ' come right after its values are set, because the next block overwrites the same Limit
        ' instance.
        Dim coverage As Coverage = New Coverage
        Dim thisLimit As Limit = New Limit
        Dim thisDed As Deductible = New Deductible
        coverage.Code = Coverage.CoverageCode.DWELL
        ' CInt rounds fractional amounts to the nearest even integer, so 150000.5 becomes 150000.
        thisLimit.Amount = CInt(policy.DwellingAmount)
        coverage.Details.Add(thisLimit)
        thisDed.Amount = CInt(policy.Deductible)
        thisDed.AppliesTo = Deductible.DeductibleAppliesTo.NotSet
        coverage.Details.Add(thisDed)
        dwell.AppendChild(coverage.ToACORDXML(xmldoc))
        ' Clearing Details between coverages keeps the dwelling deductible and earlier limits from
        ' being repeated under the next coverage code.
        coverage.Details.Clear()
        coverage.Code = Coverage.CoverageCode.PP
        thisLimit.Amount = CInt(policy.ContentsAmount)
        thisLimit.AppliesTo = Limit.LimitAppliesTo.NotSet
        coverage.Details.Add(thisLimit)
        dwell.AppendChild(coverage.ToACORDXML(xmldoc))
        coverage.Details.Clear()
        coverage.Code = Coverage.CoverageCode.LOU
        thisLimit.Amount = CInt(policy.LossOfUseAmount)
        thisLimit.AppliesTo = Limit.LimitAppliesTo.NotSet
        coverage.Details.Add(thisLimit)
        dwell.AppendChild(coverage.ToACORDXML(xmldoc))
        coverage.Details.Clear()
        coverage.Code = Coverage.CoverageCode.PL
        thisLimit.Amount = CInt(policy.LiabLimit)
        thisLimit.AppliesTo = Limit.LimitAppliesTo.NotSet
        coverage.Details.Add(thisLimit)
        dwell.AppendChild(coverage.ToACORDXML(xmldoc))
        coverage.Details.Clear()
        coverage.Code = Coverage.CoverageCode.MEDPM
        thisLimit.Amount = CInt(policy.MedPayLimit)
        thisLimit.AppliesTo = Limit.LimitAppliesTo.NotSet
        coverage.Details.Add(thisLimit)
        dwell.AppendChild(coverage.ToACORDXML(xmldoc))
        Return homeLineBusiness

    End Function

    ''' <summary>
    ''' Auto quote inquiry with the same child order as the home version, but with
    ''' PersAutoLineBusiness holding drivers and vehicles; the Location id LOC{IDBase} is what every
    ''' PersVeh LocationRef points to.
    ''' </summary>
    Protected Overridable Function CreatePersAutoPolicyQuoteInqRq(ByVal xmldoc As XmlDocument) As XmlElement

        Dim ppAutoPolQtInq As XmlElement = xmldoc.CreateElement("PersAutoPolicyQuoteInqRq")
        ppAutoPolQtInq.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "TransactionRequestDt", LocalTime().ToString("yyyy-MM-ddTHH:mm:ss")))
        ppAutoPolQtInq.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "CurCd", "USAD"))
        ppAutoPolQtInq.AppendChild(CreateProducerXML(xmldoc))
        ppAutoPolQtInq.AppendChild(CreateInsuredOrPrincipal(xmldoc))
        ppAutoPolQtInq.AppendChild(CreatePersPolicy(xmldoc))
        ppAutoPolQtInq.AppendChild(CreatePersAutoLineBusiness(xmldoc))

        Dim addr As New List(Of String)
        ' Unlike the home branch, the auto branch reads the insured from _PolicyHolder.Insured.
        If Not String.IsNullOrEmpty(_PolicyHolder.Insured.Address1) Then
            addr.Add(_PolicyHolder.Insured.Address1)
            If Not String.IsNullOrEmpty(_PolicyHolder.Insured.Address2) Then
                addr.Add(_PolicyHolder.Insured.Address2)
            End If
        End If

        ' CreateLocation parses this string against ACORD.Addr.AddressTypes ignoring case, so it
        ' must match an enum name or Enum.Parse throws ArgumentException.
        ppAutoPolQtInq.AppendChild(CreateLocation(xmldoc, String.Format("LOC{0}", IDBase), "GaragingAddress", addr.ToArray, _PolicyHolder.Insured.City, String.Empty, _PolicyHolder.Insured.State, _PolicyHolder.Insured.ZipCode))

        Return ppAutoPolQtInq
    End Function

    ''' <summary>
    ''' Returns an empty Producer element; subclasses override this to fill in producer details.
    ''' </summary>
    Protected Overridable Function CreateProducerXML(ByVal xmldoc As XmlDocument) As XmlElement

        Dim ProducerXML As XmlElement = xmldoc.CreateElement("Producer")
        Return ProducerXML

    End Function

    ''' <summary>
    ''' GeneralPartyInfo comes from the insured object itself, followed by the role and person info
    ''' built below.
    ''' </summary>
    Protected Overridable Function CreateInsuredOrPrincipal(ByVal xmldoc As XmlDocument) As XmlElement

        Dim IOrPrin As XmlElement = xmldoc.CreateElement("InsuredOrPrincipal")
        IOrPrin.AppendChild(_PolicyHolder.Insured.ToACORDXMLGeneralPartyInfo(xmldoc))
        IOrPrin.AppendChild(CreateInsuredOrPrincipalInfo(xmldoc))

        Return IOrPrin

    End Function

    ''' <summary>
    ''' Always writes the role code Insured, then the insured's PersonInfo.
    ''' </summary>
    Protected Overridable Function CreateInsuredOrPrincipalInfo(ByVal xmldoc As XmlDocument) As XmlElement

        Dim iOrPInfo As XmlElement = xmldoc.CreateElement("InsuredOrPrincipalInfo")
        iOrPInfo.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "InsuredOrPrincipalRoleCd", "Insured"))
        iOrPInfo.AppendChild(_PolicyHolder.Insured.ToACORDXMLPersonInfo(xmldoc))

        Return iOrPInfo
    End Function

    ''' <summary>
    ''' Child order is LOBCd, optional OtherOrPriorPolicy, optional ContractTerm, then EffectiveDt,
    ''' which is always written.
    ''' </summary>
    Protected Overridable Function CreatePersPolicy(ByVal xmldoc As XmlDocument) As XmlElement

        Dim PersPol As XmlElement = xmldoc.CreateElement("PersPolicy")

        ' Same case-insensitive type match as ToACORDXML; other types get no LOBCd.
        Select Case _PolicyHolder.PolicyType.ToUpper()

            Case "AUTO" : PersPol.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "LOBCd", "AUTOP"))
            Case "HOME OWNER" : PersPol.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "LOBCd", "HOMEP"))

        End Select
        ' Any status other than PROSPECT is treated as having a prior policy, which is then
        ' described by code, insurer and expiration.
        If _PolicyHolder.Policy.QuoteStatus.ToUpper() <> "PROSPECT" Then
            Dim PriorPol As XmlElement = xmldoc.CreateElement("OtherOrPriorPolicy")
            PersPol.AppendChild(PriorPol)
            PriorPol.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "PolicyCd", "PRIOR"))
            ' The insurer name comes from the global company cache and is skipped for a zero or
            ' negative link, a missing company or the placeholder name.
            If _PolicyHolder.CompanyLinkID > 0 Then
                Dim Company As Company = gCache.Companies.GetCompany(_PolicyHolder.CompanyLinkID)
                If Company IsNot Nothing Then
                    If Company.coName <> "No Company Selected" Then
                        PriorPol.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "InsurerName", Company.coName))
                    End If
                End If
            End If
            ' The prior expiration is written only when it is not the InvalidDate sentinel.
            If _PolicyHolder.Policy.ExpirationDate <> PRISATROConstants.InvalidDate Then PriorPol.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "ExpirationDt", _PolicyHolder.Policy.ExpirationDate.ToString("yyyy-MM-dd")))

        End If
        ' Term is skipped when it holds the InvalidNum sentinel; otherwise NumUnits is the term as
        ' text, for example 6 for a six-month policy.
        If _PolicyHolder.Policy.Term <> PRISATROConstants.InvalidNum Then

            Dim ContractTerm As XmlElement = xmldoc.CreateElement("ContractTerm")
            Dim DurationPeriod As XmlElement = xmldoc.CreateElement("DurationPeriod")
            ContractTerm.AppendChild(DurationPeriod)
            DurationPeriod.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "NumUnits", CStr(_PolicyHolder.Policy.Term)))
            ' Only Months and Years produce a unit code; any other duration leaves DurationPeriod
            ' with NumUnits alone.
            Select Case _PolicyHolder.Policy.TermDuration
                Case PRISATRO.Utilities.Duration.Months : DurationPeriod.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "UnitMeasurementCd", "Months"))
                Case PRISATRO.Utilities.Duration.Years : DurationPeriod.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "UnitMeasurementCd", "Years"))
            End Select
            PersPol.AppendChild(ContractTerm)
        End If
        ' With no known prior expiration the new policy starts today; otherwise it starts on the
        ' prior expiration date, so a renewal picks up where the old term ended.
        If _PolicyHolder.Policy.ExpirationDate = PRISATROConstants.InvalidDate Then
            PersPol.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "EffectiveDt", LocalTime().ToString("yyyy-MM-dd")))
        Else
            PersPol.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "EffectiveDt", _PolicyHolder.Policy.ExpirationDate.ToString("yyyy-MM-dd")))
        End If

        Return PersPol

    End Function
    ''' <summary>
    ''' Drivers are appended before vehicles, and each list keeps the order of the policy's
    ''' collections.
    ''' </summary>
    Protected Overridable Function CreatePersAutoLineBusiness(ByVal xmldoc As XmlDocument) As XmlElement

        Dim PersAutoLB As XmlElement = xmldoc.CreateElement("PersAutoLineBusiness")
        Dim PersDrivers As List(Of XmlElement) = CreatePersDrivers(xmldoc)
        For Each drvr As XmlElement In PersDrivers
            PersAutoLB.AppendChild(drvr)
        Next

        Dim Vehicles As List(Of XmlElement) = CreatePersVehs(xmldoc)
        For Each veh As XmlElement In Vehicles
            PersAutoLB.AppendChild(veh)
        Next

        Return PersAutoLB

    End Function

    ''' <summary>
    ''' Wraps an Addr in Location; the id attribute is set only for a non-empty id so callers can
    ''' build an unlinked location.
    ''' </summary>
    Protected Overridable Function CreateLocation(ByVal xmldoc As XmlDocument, id As String, AddressType As String, Address() As String, City As String, County As String, State As String, Zip As String) As XmlElement
        Dim Location As XmlElement = xmldoc.CreateElement("Location")
        ' The address type arrives as text and is parsed case-insensitively into the enum before
        ' CreateAddr writes its name back out.
        Location.AppendChild(CreateAddr(xmldoc, CType([Enum].Parse(GetType(ACORD.Addr.AddressTypes), AddressType, True), ACORD.Addr.AddressTypes), Address, City, County, State, Zip))
        If Not String.IsNullOrEmpty(id) Then Location.SetAttribute("id", id)
        Return Location
    End Function

    ''' <summary>
    ''' Shared so other classes can build an Addr without an instance. Empty parts are left out, and
    ''' Address must be an array (possibly empty), since For Each over Nothing throws.
    ''' </summary>
    Public Shared Function CreateAddr(ByVal xmldoc As XmlDocument, ByVal AddrType As ACORD.Addr.AddressTypes, Address() As String, City As String, County As String, State As String, Zip As String) As XmlElement
        Dim Addr As XmlElement = xmldoc.CreateElement("Addr")
        Addr.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "AddrTypeCd", AddrType.ToString))
        ' Line numbering counts only non-empty lines, so {"", "Suite 5"} yields a single Addr1 of
        ' "Suite 5" with no gap.
        Dim count As Integer = 1
        For Each a As String In Address
            If Not String.IsNullOrEmpty(a) Then
                Addr.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, String.Format("Addr{0}", count), a))
                count += 1
            End If
        Next
        ' City, County, StateProvCd and PostalCode follow the street lines in this fixed order,
        ' each only when non-empty.
        If Not String.IsNullOrEmpty(City) Then Addr.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "City", City))
        If Not String.IsNullOrEmpty(County) Then Addr.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "County", County))
        If Not String.IsNullOrEmpty(State) Then Addr.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "StateProvCd", State))
        If Not String.IsNullOrEmpty(Zip) Then Addr.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "PostalCode", Zip))
        Return Addr
    End Function
    ''' <summary>
    ''' Each driver element gets id Drv plus its index plus IDBase; the Policy is assigned to an
    ''' AUPolicy, so this only works for auto holders.
    ''' </summary>
    Protected Overridable Function CreatePersDrivers(ByVal xmldoc As XmlDocument) As List(Of XmlElement)
        Dim drivers As New List(Of XmlElement)
        Dim Driver As XmlElement = Nothing
        Dim policy As AUPolicy = _PolicyHolder.Policy
        For i As Integer = 0 To policy.Drivers.Count - 1
            Driver = CreatePersDriver(xmldoc, policy.Drivers(i))
            Driver.SetAttribute("id", String.Format("Drv{0}", i + IDBase))
            drivers.Add(Driver)
        Next
        Return drivers

    End Function

    ''' <summary>
    ''' Builds PersDriver with name and optional SSN, DriverInfo with person and license data, then
    ''' the relationship code. Unrecognized gender or marital text is simply omitted.
    ''' </summary>
    Protected Overridable Function CreatePersDriver(ByVal xmldoc As XmlDocument, ByVal driver As AUDriver) As XmlElement
        Dim PersDrvr As XmlElement = xmldoc.CreateElement("PersDriver")
        Dim genPartyInfo As XmlElement = xmldoc.CreateElement("GeneralPartyInfo")
        PersDrvr.AppendChild(genPartyInfo)
        'add name info
        genPartyInfo.AppendChild(CreateNameInfo(xmldoc, driver.FirstName, driver.LastName, driver.SSN))

        Dim drvrInfo As XmlElement = xmldoc.CreateElement("DriverInfo")
        PersDrvr.AppendChild(drvrInfo)
        Dim personInfo As XmlElement = xmldoc.CreateElement("PersonInfo")
        drvrInfo.AppendChild(personInfo)
        ' Accepts both the letter and the full word, in any case; anything else writes no
        ' GenderCd.
        Select Case driver.Sex.ToUpper
            Case "F", "FEMALE" : personInfo.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "GenderCd", "F"))
            Case "M", "MALE" : personInfo.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "GenderCd", "M"))
            Case Else
        End Select
        ' BirthDt is omitted when DOB holds the InvalidDate sentinel.
        If Not driver.DOB = PRISATROConstants.InvalidDate Then personInfo.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "BirthDt", driver.DOB.ToString("yyyy-MM-dd")))
        Select Case driver.Marital.ToUpper
            Case "M", "MARRIED" : personInfo.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "MaritalStatusCd", "M"))
            Case "S", "SINGLE" : personInfo.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "MaritalStatusCd", "S"))
            Case Else
        End Select
        ' License is written when either the state or the number is present, and both child
        ' elements are then written even if one of them is empty.
        If Not String.IsNullOrEmpty(driver.StateLicensed) OrElse Not String.IsNullOrEmpty(driver.DrvLicenseNumber) Then
            Dim licx As XmlElement = xmldoc.CreateElement("License")
            licx.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "LicenseTypeCd", "Driver"))
            licx.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "StateProvCd", driver.StateLicensed))
            licx.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "LicensePermitNumber", driver.DrvLicenseNumber))
            drvrInfo.AppendChild(licx)
        End If

        Dim persDrvrInfo As XmlElement = xmldoc.CreateElement("PersDriverInfo")
        PersDrvr.AppendChild(persDrvrInfo)
        ' An unrecognized relationship yields an empty code, so the element is still written, but
        ' empty.
        persDrvrInfo.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "DriverRelationshipToApplicantCd", GetRelationshipCode(driver.Relation)))

        Return PersDrvr

    End Function

    ''' <summary>
    ''' For each car, writes the vehicle data plus the policy-wide liability, uninsured,
    ''' underinsured, PIP and medical payment coverages, so those limits are repeated on every
    ''' vehicle. All vehicles reference the one location LOC{IDBase}.
    ''' </summary>
    Protected Overridable Function CreatePersVehs(ByVal xmldoc As XmlDocument) As List(Of XmlElement)
        Dim vehicles As New List(Of XmlElement)
        Dim Vehicle As XmlElement = Nothing
        Dim policy As AUPolicy = CType(_PolicyHolder.Policy, AUPolicy)
        For i As Integer = 0 To policy.Cars.Count - 1
            Vehicle = CreatePersVeh(xmldoc, policy.Cars(i))
            Vehicle.SetAttribute("id", String.Format("Veh{0}", i + IDBase))
            ' Every vehicle points at the single garaging Location created in
            ' CreatePersAutoPolicyQuoteInqRq.
            Vehicle.SetAttribute("LocationRef", String.Format("LOC{0}", IDBase))

            'Liability Bodily Injury  
            If policy.LiabBILimits.Length > 0 AndAlso policy.LiabBILimits.ToUpper() <> "NONE" Then
                Dim bipd, bi As String
                bi = String.Empty
                bipd = String.Empty
                ' Limits are entered in thousands separated by slashes; "100/300" becomes 100000
                ' per person and 300000 per accident. Three or more parts produce no BI coverage
                ' at all.
                Dim biPdValues() As String = policy.LiabBILimits.Split("/"c)
                If (Not biPdValues Is Nothing) AndAlso (biPdValues.Count > 0) AndAlso (biPdValues.Count < 3) Then

                    Dim Coverage As Coverage = New Coverage
                    Coverage.Code = Coverage.CoverageCode.BI
                    Select Case biPdValues.Count
                        Case 1 ' only one value is represented as PerPerson
                            Dim limit As Limit = New Limit
                            ' The one-part case goes through DataConvert.ToInt32 before the
                            ' thousands are appended, while the two-part case below parses the raw
                            ' text directly.
                            limit.Amount = Integer.Parse(String.Format("{0}000", DataConvert.ToInt32(biPdValues(0), 0)))
                            limit.AppliesTo = Limit.LimitAppliesTo.PerPerson
                            Coverage.Details.Add(limit)
                        Case 2 ' 1st = PerPerson, 2nd = PerAcc
                            Dim limit As Limit = New Limit
                            ' Appending "000" scales by 1000 as text, so a part such as "abc"
                            ' makes Integer.Parse throw FormatException, and values above 2147483
                            ' overflow Int32; nothing in this method catches either.
                            limit.Amount = Integer.Parse(String.Format("{0}000", biPdValues(0)))
                            limit.AppliesTo = Limit.LimitAppliesTo.PerPerson
                            Coverage.Details.Add(limit)
                            limit = New Limit
                            limit.Amount = Integer.Parse(String.Format("{0}000", biPdValues(1)))
                            limit.AppliesTo = Limit.LimitAppliesTo.PerAcc
                            Coverage.Details.Add(limit)
                    End Select
                    Vehicle.AppendChild(Coverage.ToACORDXML(xmldoc))

                End If
            End If
            'Liability Property Damage 
            If policy.LiabPDLimits.Length > 0 AndAlso policy.LiabPDLimits.ToUpper() <> "NONE" Then

                Dim Coverage As Coverage = New Coverage
                Coverage.Code = Coverage.CoverageCode.PD
                Dim limit As Limit = New Limit
                ' Property damage is a single value in thousands, for example "50" becomes 50000,
                ' and applies as PropDam.
                limit.Amount = Integer.Parse(String.Format("{0}000", DataConvert.ToInt32(policy.LiabPDLimits, 0)))
                limit.AppliesTo = Limit.LimitAppliesTo.PropDam
                Coverage.Details.Add(limit)
                Vehicle.AppendChild(Coverage.ToACORDXML(xmldoc))

            End If
            'Uninsured Motorists - Bodily Injury
            If policy.UninsBILimits.Length > 0 AndAlso policy.UninsBILimits.ToUpper() <> "NONE" Then
                Dim bipd, bi As String
                bi = String.Empty
                bipd = String.Empty
                Dim biPdValues() As String = policy.UninsBILimits.Split("/"c)
                If (Not biPdValues Is Nothing) AndAlso (biPdValues.Count > 0) AndAlso (biPdValues.Count < 3) Then

                    Dim Coverage As Coverage = New Coverage
                    Coverage.Code = Coverage.CoverageCode.UM
                    Select Case biPdValues.Count
                        Case 1 ' only one value is represented as PerPerson
                            Dim limit As Limit = New Limit
                            ' Uninsured BI follows the same slash and thousands rules as liability
                            ' BI, but here even the one-part case parses the raw text.
                            limit.Amount = Integer.Parse(String.Format("{0}000", biPdValues(0)))
                            limit.AppliesTo = Limit.LimitAppliesTo.PerPerson
                            Coverage.Details.Add(limit)
                        Case 2 ' 1st = PerPerson, 2nd = PerAcc
                            Dim limit As Limit = New Limit
                            limit.Amount = Integer.Parse(String.Format("{0}000", biPdValues(0)))
                            limit.AppliesTo = Limit.LimitAppliesTo.PerPerson
                            Coverage.Details.Add(limit)
                            limit = New Limit
                            limit.Amount = Integer.Parse(String.Format("{0}000", biPdValues(1)))
                            limit.AppliesTo = Limit.LimitAppliesTo.PerAcc
                            Coverage.Details.Add(limit)

                    End Select
                    Vehicle.AppendChild(Coverage.ToACORDXML(xmldoc))

                End If
            End If
            'Uninsured Motorists - Property Damage
            If policy.UninsPDLimits.Length > 0 AndAlso policy.UninsPDLimits.ToUpper() <> "NONE" Then

                Dim Coverage As Coverage = New Coverage
                Coverage.Code = Coverage.CoverageCode.UMPD
                Dim limit As Limit = New Limit
                ' The raw text gets three zeros appended, so "25" becomes 25000; non-numeric text
                ' throws.
                limit.Amount = Integer.Parse(String.Format("{0}000", policy.UninsPDLimits))
                limit.AppliesTo = Limit.LimitAppliesTo.PropDam
                Coverage.Details.Add(limit)
                Vehicle.AppendChild(Coverage.ToACORDXML(xmldoc))

            End If

            'Underinsured Motorists - Bodily Injury
            If policy.UnderinsBILimits.Length > 0 AndAlso policy.UnderinsBILimits.ToUpper() <> "NONE" Then
                Dim bipd, bi As String
                bi = String.Empty
                bipd = String.Empty
                Dim biPdValues() As String = policy.UnderinsBILimits.Split("/"c)
                If (Not biPdValues Is Nothing) AndAlso (biPdValues.Count > 0) AndAlso (biPdValues.Count < 3) Then

                    Dim Coverage As Coverage = New Coverage
                    Coverage.Code = Coverage.CoverageCode.UNDUM
                    Select Case biPdValues.Count
                        Case 1 ' only one value is represented as PerPerson
                            Dim limit As Limit = New Limit
                            limit.Amount = Integer.Parse(String.Format("{0}000", biPdValues(0)))
                            limit.AppliesTo = Limit.LimitAppliesTo.PerPerson
                            Coverage.Details.Add(limit)
                        Case 2 ' 1st = PerPerson, 2nd = PerAcc
                            Dim limit As Limit = New Limit
                            limit.Amount = Integer.Parse(String.Format("{0}000", biPdValues(0)))
                            limit.AppliesTo = Limit.LimitAppliesTo.PerPerson
                            Coverage.Details.Add(limit)
                            limit = New Limit
                            limit.Amount = Integer.Parse(String.Format("{0}000", biPdValues(1)))
                            limit.AppliesTo = Limit.LimitAppliesTo.PerAcc
                            Coverage.Details.Add(limit)

                    End Select
                    Vehicle.AppendChild(Coverage.ToACORDXML(xmldoc))

                End If
            End If
            'Underinsured Motorists - Property Damage
            If policy.UnderinsPDLimits.Length > 0 AndAlso policy.UnderinsPDLimits.ToUpper() <> "NONE" Then

                Dim Coverage As Coverage = New Coverage
                Coverage.Code = Coverage.CoverageCode.UNDPD
                Dim limit As Limit = New Limit
                ' Same thousands scaling as the uninsured PD limit above.
                limit.Amount = Integer.Parse(String.Format("{0}000", policy.UnderinsPDLimits))
                limit.AppliesTo = Limit.LimitAppliesTo.PropDam
                Coverage.Details.Add(limit)
                Vehicle.AppendChild(Coverage.ToACORDXML(xmldoc))

            End If

            'Personal Injury Protection 
            If policy.PIPLimit.Length > 0 AndAlso policy.PIPLimit.ToUpper() <> "NONE" Then
                ' PIP text is parsed by CreatePIPLimit in whole units, without the thousands
                ' scaling used for liability limits.
                Dim pip As XmlElement = CreatePIPLimit(xmldoc, policy.PIPLimit)
                Vehicle.AppendChild(pip)
            End If

            'Medical Payments 
            If policy.MedPayLimit.Length > 0 AndAlso policy.MedPayLimit.ToUpper() <> "NONE" Then
                Dim medPay As XmlElement = CreateMedicalPaymentLimit(xmldoc, policy.MedPayLimit)
                ' The medical payments element is skipped when parsing failed and
                ' CreateMedicalPaymentLimit returned Nothing.
                If medPay IsNot Nothing Then Vehicle.AppendChild(medPay)
            End If

            ' The vehicle is added only after all its coverages are attached, so the returned list
            ' keeps the Cars order.
            vehicles.Add(Vehicle)
        Next

        Return vehicles
    End Function

    ''' <summary>
    ''' Parses the limit as a whole amount per accident; on any failure it logs the input and
    ''' message and returns Nothing, which the caller checks.
    ''' </summary>
    Protected Overridable Function CreateMedicalPaymentLimit(xmldoc As XmlDocument, MedicalPaymentLimit As String) As XmlElement
        Try
            Dim Coverage As Coverage = New Coverage
            Coverage.Code = GetMedicalPaymentLimitCode()
            Dim limit As Limit = New Limit
            ' No thousands scaling here: "5000" stays 5000, and "$5000" or "5,000" fails to parse
            ' and goes to the Catch.
            limit.Amount = Integer.Parse(MedicalPaymentLimit)
            limit.AppliesTo = Limit.LimitAppliesTo.PerAcc
            Coverage.Details.Add(limit)
            Return Coverage.ToACORDXML(xmldoc)
        Catch ex As Exception
            ' Logs the raw limit text so the rejected input can be seen alongside the exception
            ' message.
            Logging.Log("Error writing medical payments limits to ACORD XML. Medical Payments Limit: " & MedicalPaymentLimit & vbCrLf & "Error:" & ex.Message)
            Return Nothing
        End Try
    End Function

    Protected Overridable Function GetMedicalPaymentLimitCode() As Coverage.CoverageCode
        Return Coverage.CoverageCode.MEDPM
    End Function

    ''' <summary>
    ''' Accepts one value or several separated by / or \, each becoming its own per-accident limit;
    ''' "10000\20000" gives 10000 and 20000. Parts that do not parse are skipped, and if none parse
    ''' the coverage has no details.
    ''' </summary>
    Protected Overridable Function CreatePIPLimit(xmldoc As XmlDocument, PIPLimit As String) As XmlElement
        Try
            Dim Coverage As Coverage = New Coverage
            Coverage.Code = Coverage.CoverageCode.PIP
            Dim val As Integer = 0
            ' Backslashes are normalized to slashes so a single Split handles both separators.
            If PIPLimit.Contains("/") OrElse PIPLimit.Contains("\") Then
                Dim splt() As String = PIPLimit.Replace("\", "/").Split("/"c)
                For Each piplim As String In splt
                    Dim limit As Limit = New Limit

                    ' TryParse after Trim lets spaced input such as "10000 / 20000" through while
                    ' text parts are dropped instead of throwing.
                    If (Integer.TryParse(piplim.Trim, val)) Then
                        limit.Amount = val
                        limit.AppliesTo = Limit.LimitAppliesTo.PerAcc
                        Coverage.Details.Add(limit)
                    End If
                Next
            Else
                If (Integer.TryParse(PIPLimit.Trim, val)) Then
                    Dim limit As Limit = New Limit
                    limit.Amount = val
                    limit.AppliesTo = Limit.LimitAppliesTo.PerAcc
                    Coverage.Details.Add(limit)
                End If
            End If
            ' The Catch below covers failures while building the coverage XML; parsing failures
            ' never reach it because TryParse is used.
            Return Coverage.ToACORDXML(xmldoc)
        Catch ex As Exception
            Logging.Log("Error writing PIP to ACORD XML. PIP Limit: " & PIPLimit & vbCrLf & "Error: " & ex.Message)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Writes year, make, model and VIN, then collision and comprehensive deductibles and rental
    ''' and towing limits, each only when its text is numeric once dollar signs are removed.
    ''' </summary>
    Protected Overridable Function CreatePersVeh(ByVal xmldoc As XmlDocument, ByVal car As AUCar) As XmlElement
        Dim PVeh As XmlElement = xmldoc.CreateElement("PersVeh")
        XMLHelper.IntegerCreateSimpleElement(xmldoc, PVeh, "ModelYear", car.Year, False)
        XMLHelper.StringCreateSimpleElement(xmldoc, PVeh, "Manufacturer", car.Make, False)
        XMLHelper.StringCreateSimpleElement(xmldoc, PVeh, "Model", car.Model, False)
        XMLHelper.StringCreateSimpleElement(xmldoc, PVeh, "VehIdentificationNumber", car.VIN, False)
        ' "$500" passes because "$" is stripped before IsNumeric; an empty or non-numeric
        ' deductible writes no collision coverage.
        If (Not String.IsNullOrEmpty(car.CollDed)) AndAlso IsNumeric(car.CollDed.Replace("$", String.Empty)) Then
            Dim Coverage As Coverage = New Coverage
            Coverage.Code = Coverage.CoverageCode.COLL
            Dim ded As Deductible = New Deductible
            ' The stripped text is converted with DataConvert.ToInt32 and 0 as its second
            ' argument.
            ded.Amount = DataConvert.ToInt32(car.CollDed.Replace("$", String.Empty), 0)
            Coverage.Details.Add(ded)

            PVeh.AppendChild(Coverage.ToACORDXML(xmldoc))
        End If
        If (Not String.IsNullOrEmpty(car.CompDed)) AndAlso IsNumeric(car.CompDed.Replace("$", String.Empty)) Then
            Dim Coverage As Coverage = New Coverage
            Coverage.Code = Coverage.CoverageCode.COMP
            Dim ded As Deductible = New Deductible
            ded.Amount = DataConvert.ToInt32(car.CompDed.Replace("$", String.Empty), 0)
            Coverage.Details.Add(ded)

            PVeh.AppendChild(Coverage.ToACORDXML(xmldoc))
        End If
        If (Not String.IsNullOrEmpty(car.RentalLimit)) AndAlso IsNumeric(car.RentalLimit.Replace("$", String.Empty)) Then
            Dim Coverage As Coverage = New Coverage
            Coverage.Code = Coverage.CoverageCode.RREIM
            Dim lmt As Limit = New Limit
            lmt.Amount = DataConvert.ToInt32(car.RentalLimit.Replace("$", String.Empty), 0)
            ' Rental reimbursement is a per-day amount, unlike towing below, which is a maximum
            ' amount.
            lmt.AppliesTo = Limit.LimitAppliesTo.PerDay
            Coverage.Details.Add(lmt)

            PVeh.AppendChild(Coverage.ToACORDXML(xmldoc))
        End If
        If (Not String.IsNullOrEmpty(car.TowingLimit)) AndAlso IsNumeric(car.TowingLimit.Replace("$", String.Empty)) Then
            Dim Coverage As Coverage = New Coverage
            Coverage.Code = Coverage.CoverageCode.TL
            Dim lmt As Limit = New Limit
            lmt.Amount = DataConvert.ToInt32(car.TowingLimit.Replace("$", String.Empty), 0)
            lmt.AppliesTo = Limit.LimitAppliesTo.MaxAmount
            Coverage.Details.Add(lmt)

            PVeh.AppendChild(Coverage.ToACORDXML(xmldoc))
        End If

        Return PVeh
    End Function

    ''' <summary>
    ''' Surname and GivenName are always written, even when empty, while TaxIdentity appears only
    ''' with a non-empty SSN.
    ''' </summary>
    Protected Function CreateNameInfo(ByVal xmldoc As XmlDocument, ByVal FirstName As String, ByVal LastName As String, ByVal SSN As String) As XmlElement
        Dim NameXML As XmlElement = xmldoc.CreateElement("NameInfo")
        Dim personNameXML As XmlElement = xmldoc.CreateElement("PersonName")
        NameXML.AppendChild(personNameXML)
        personNameXML.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "Surname", LastName))
        personNameXML.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "GivenName", FirstName))
        ' The SSN is written as given, typed as SSN.
        If Not String.IsNullOrEmpty(SSN) Then
            Dim taxID As XmlElement = xmldoc.CreateElement("TaxIdentity")
            NameXML.AppendChild(taxID)
            taxID.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "TaxIdTypeCd", "SSN"))
            taxID.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "TaxId", SSN))
        End If
        Return NameXML
    End Function


    ''' <summary>
    ''' Names for policy form codes; codes starting with a digit cannot be VB identifiers, so they
    ''' are spelled out here and mapped back by GetPolicyTypeCode.
    ''' </summary>
    Public Enum PolicyType
        ZeroOne
        ZeroTwo
        ZeroThree
        ZeroFour
        ZeroFive
        ZeroSix
        FourA
        SixA
        AIRCCO
        AIRCIA
        AIRCNO
        AIRCPB
        AIRPFB
        APROD
        BA
        BASIC
        BR
        BRD
        CGM
        Client
        ClientPEO
        DELUX
        EC
        EQ
        F1
        F2
        F3
        F4
        F5
        FL
        FP
        FP1
        FP2
        FP3
        FST
        HP1
        HP2
        HR
        MH
        MP
        NONE
        OCCUR
        OT
        PEO
        PRP
        RC
        SB
        SE
        SP
        SPC
        STD
        T2
        T3
        T4
        T6
        T7
        VM
    End Enum
    ''' <summary>
    ''' Construction and material code names; SixFeet stands for a code starting with a digit and is
    ''' mapped back by GetConstructionTypeCode.
    ''' </summary>
    Public Enum ConstructionType
        SixFeet
        A
        Aluminum
        Asphalt
        B
        BarnPlank
        Basket
        BevWd
        BlkDecPnt
        BlkPnt
        Board
        BrdBat
        Brick
        BrkBlk
        BrkBlkCus
        BrkCom
        BrkFace
        BrkSol
        BrkSolCus
        BrkVen
        BrkVenCus
        BrStone
        C
        CastIron
        CatI
        CatII
        CatIII
        Cblock
        CEDRK
        CementF
        Chain
        Chain4
        Chain6
        Clapboard
        ClapRedWd
        ConPour
        E
        EIFSCB
        EIFSS
        Electric
        F
        G
        GHWall
        Hedge
        Htile
        I
        JM
        L
        Log
        LogCed
        MFR
        MILL
        MineralF
        MNC
        MY
        N
        NC
        OT
        P
        Pconcrete
        PlateSteel
        Plywood
        Pmasonry
        Pole
        Preconcrete
        PreMetal
        PreStone
        PSteelF
        PVC
        R
        Rail
        Rconcrete
        S
        SheetMetal
        SlumpBlock
        SMNC
        SNC
        SplitBlock
        SplitRail
        Sstone
        Steel
        SteelF
        SteelSid
        Stone
        StoneBlk
        StoneBlkCus
        StoneCult
        StoneNatv
        StoneSolCus
        StoneVen
        StoneVenCus
        StuccoC
        StuccoF
        StuccoM
        Suspension
        T
        T111
        THB
        V
        Vinyl
        VSS
        WinWall
        Wire
        Wood
        WoodSid
        WovenWire
        WovenWireBarbed
        Wshakes
    End Enum
    ''' <summary>
    ''' Maps relationship text, in any case, to two-letter codes; both the letter and the full word
    ''' are accepted for insured and spouse, and unknown text gives an empty string.
    ''' </summary>
    Public Shared Function GetRelationshipCode(ByVal Relationship As String) As String
        ' A Nothing relationship makes ToUpper throw NullReferenceException, which the Catch turns
        ' into an empty string.
        Try
            Select Case Relationship.ToUpper()
                Case "I", "INSURED" : Return "IN"
                Case "S", "SPOUSE" : Return "SP"
                Case "CHILD" : Return "CH"
                Case "PARENT" : Return "PA"
                Case "RELATED" : Return "RR"
                Case "NON-REL" : Return "TP"
                Case "OTHER" : Return "OT"
                Case Else : Return String.Empty
            End Select
        Catch
            Return String.Empty
        End Try
    End Function
    ''' <summary>
    ''' Restores the digit-led codes, for example ZeroOne gives "01" and FourA gives "4A"; every
    ''' other member is written by its enum name.
    ''' </summary>
    Public Shared Function GetPolicyTypeCode(ByVal pt As PolicyType) As String
        Select Case pt
            Case PolicyType.FourA : Return "4A"
            Case PolicyType.ZeroOne : Return "01"
            Case PolicyType.ZeroTwo : Return "02"
            Case PolicyType.ZeroThree : Return "03"
            Case PolicyType.ZeroFour : Return "04"
            Case PolicyType.ZeroFive : Return "05"
            Case PolicyType.ZeroSix : Return "06"
            Case PolicyType.SixA : Return "6A"
            Case Else : Return pt.ToString
        End Select
    End Function
    ''' <summary>
    ''' Only SixFeet needs translation, to "6Feet"; other members are written by name.
    ''' </summary>
    Public Shared Function GetConstructionTypeCode(ByVal ct As ConstructionType) As String
        Select Case ct
            Case ConstructionType.SixFeet : Return "6Feet"
            Case Else : Return ct.ToString

        End Select
    End Function

    ''' <summary>
    ''' Splits a limit string on / or \ into one Limit per part, all with the same AppliesTo and no
    ''' thousands scaling; "100/300" with PerPerson gives amounts 100 and 300.
    ''' </summary>
    Private Function GenerateLimits(ByVal Value As String, ByVal AppliesTo As Limit.LimitAppliesTo) As Limit()

        Dim Lmts As New List(Of Limit)
        ' Backslashes are turned into slashes and the whole string trimmed before splitting, so
        ' one Split handles both separators.
        Dim LValue() As String = Value.Replace("\", "/").Trim.Split("/"c)
        For Each val As String In LValue
            Dim lmt As New Limit
            lmt.Amount = DataConvert.ToInt32(val, 0)
            lmt.AppliesTo = AppliesTo
            Lmts.Add(lmt)
        Next
        Return Lmts.ToArray

    End Function

    ''' <summary>
    ''' Finds the first element inside InsuranceSvcRq and sorts it into home, auto or policy-level
    ''' message groups, deserializing the whole file for home and auto. The message name, code and
    ''' deserialized policy stay in locals, and the result is Nothing on every path.
    ''' </summary>
    Public Shared Function XMLToPolicyHolder(ByVal strFilename As String) As PolicyHolder

        ' The reader streams the file once for classification; the full text is read again
        ' separately for deserialization.
        Dim reader As XmlReader = XmlReader.Create(strFilename)
        Dim ACORDMessage As String = String.Empty
        Dim ACORDCode As String = String.Empty
        Dim policyXml As ACORDPolicyXML = Nothing

        ' Without an InsuranceSvcRq element nothing is classified and the reader is just closed.
        If reader.ReadToFollowing("InsuranceSvcRq") Then
            ' Advances to the next start element, which is the first child message; if the file
            ' ends first, reader.Name matches no case.
            While reader.Read()
                If reader.IsStartElement() Then
                    Exit While
                End If
            End While
            ' Message names are compared in upper case, so element name casing does not matter.
            Select Case reader.Name.ToUpper()
                Case "HOMEPOLICYADDRQ", "HOMEPOLICYADDRS", "HOMEPOLICYQUOTEINQRQ", "HOMEPOLICYMODRQ", "HOMEPOLICYFULLIMAGEREINSTATERQ", "HOMEPOLICYREISSUERQ", "HOMEPOLICYRENEWRQ", "HOMEPOLICYFULLIMAGENOTIFY"
                    ACORDMessage = reader.Name
                    ACORDCode = "Homeowner"
                    ' File.ReadAllText rereads the file while the reader is still open.
                    policyXml = ACORDPolicyXML.Deserialize(File.ReadAllText(strFilename))
                Case "PERSAUTOPOLICYADDRQ", "PERSAUTOPOLICYQUOTEINQRQ", "PERSAUTOPOLICYMODRQ", "PERSAUTOPOLICYFULLIMAGENOTIFY", "PERSAUTOPOLICYFULLIMAGEREINSTATERQ", "PERSAUTOPOLICYREISSUERQ", "PERSAUTOPOLICYRENEWRQ"
                    ACORDMessage = reader.Name
                    ACORDCode = "Auto"
                    policyXml = ACORDPolicyXML.Deserialize(File.ReadAllText(strFilename))

                ' Policy-level cancel, sync and reinstate messages are recognized but not
                ' deserialized, because they do not say whether the line is home or auto.
                Case "POLICYPARTIALIMAGECANCELRQ", "POLICYSYNCRQ", "POLICYPARTIALIMAGENOTIFYCANCELRQ", "POLICYPARTIALIMAGENOTIFYREINSTATERQ", "POLICYPARTIALIMAGEREINSTATERQ"
                    ACORDMessage = reader.Name
                    ACORDCode = "Unknown"

            End Select
        End If
        ' Closed on every normal path after classification.
        reader.Close()

        ' The caller always gets Nothing, so the file-based constructor leaves the holder unset.
        Return Nothing
    End Function

    ''' <summary>
    ''' Builds a Person from an InsuredOrPrincipal node, handing GeneralPartyInfo to
    ''' DeserializeGeneralPartyInfo and skipping other children.
    ''' </summary>
    Private Sub DeserializeInsuredOrPrincipal(policy As PolicyHolder, InsuredOrPrincipal As XmlNode)
        Dim XPNav As XPathNavigator = InsuredOrPrincipal.CreateNavigator()
        ' The holder's existing insured is cleared before parsing starts.
        policy.Insured = Nothing
        Dim NewPerson As Person = New Person
        ' Sentinel values mark date, marital status and gender as unknown until the XML supplies
        ' them.
        NewPerson.DOB = PRISATROConstants.InvalidDate
        NewPerson.Marital = "INVALID"
        NewPerson.Sex = "INVALID"
        If XPNav.MoveToChild(XPathNodeType.Element) Then

            While XPNav.MoveToNext(XPathNodeType.Element)
                ' Element names are compared in upper case; InsuredOrPrincipalInfo and unknown
                ' elements are accepted with no action.
                Select Case XPNav.Name.ToUpper

                    Case "GENERALPARTYINFO"
                        DeserializeGeneralPartyInfo(XPNav, NewPerson)
                    Case "INSUREDORPRINCIPALINFO"

                    Case Else

                End Select
            End While
        End If
    End Sub
    ''' <summary>
    ''' Reads NameInfo children into the person: a commercial name goes to BusinessName, and family
    ''' or person names are split into FirstName and LastName.
    ''' </summary>
    Private Sub DeserializeGeneralPartyInfo(GeneralPartyInfo As XPath.XPathNavigator, ThisPerson As Person)

        Dim XPExpr As XPath.XPathExpression
        Dim NodeIter As XPath.XPathNodeIterator
        ' The relative path selects only direct NameInfo children of the current GeneralPartyInfo.
        XPExpr = GeneralPartyInfo.Compile("./NameInfo")
        NodeIter = GeneralPartyInfo.Select(XPExpr)

        If NodeIter.Count > 0 Then

            For Each node As XmlNode In NodeIter
                Select Case node.Name.ToUpper()
                    Case "COMMLNAME"
                        For Each subnode As XmlNode In node.ChildNodes

                            If subnode.Name.ToUpper = "COMMERCIALNAME" Then

                                ThisPerson.BusinessName = subnode.Value
                            End If
                        Next
                    ' For a family name, the title prefix is joined to the first name and the
                    ' suffix to the surname.
                    Case "FAMILYNAME"
                        Dim prefix As String = String.Empty
                        Dim firstname As String = String.Empty
                        Dim lastname As String = String.Empty
                        Dim suffix As String = String.Empty
                        For Each subnode As XmlNode In node.ChildNodes
                            Select Case subnode.Name.ToUpper
                                Case "TITLEPREFIX" : prefix = subnode.Value
                                Case "FAMILYNAMES" : firstname = subnode.Value
                                Case "SURNAME" : lastname = subnode.Value
                                Case "NAMESUFFIX" : suffix = subnode.Value
                            End Select
                        Next
                        ' Trim removes the joining space when a part is missing, so an empty
                        ' prefix leaves just the first name.
                        ThisPerson.FirstName = String.Format("{0} {1}", prefix, firstname).Trim
                        ThisPerson.LastName = String.Format("{0} {1}", lastname, suffix).Trim
                    ' For a person name, the given name is taken alone and the suffix is appended
                    ' to the surname.
                    Case "PERSONNAME"
                        Dim lastname As String = String.Empty
                        Dim firstname As String = String.Empty
                        Dim suffix As String = String.Empty

                        For Each subnode As XmlNode In node.ChildNodes

                            Select Case subnode.Name.ToUpper
                                Case "SURNAME" : lastname = subnode.Value
                                Case "GIVENNAME" : firstname = subnode.Value
                                Case "SUFFIX" : suffix = subnode.Value
                            End Select

                        Next
                        ThisPerson.FirstName = firstname.Trim
                        ' A surname with no suffix is trimmed back to the surname alone, with no
                        ' trailing space.
                        ThisPerson.LastName = String.Format("{0} {1}", lastname, suffix).Trim
                    Case Else

                End Select

            Next
        End If
        ' Addr children are selected and counted, but no address fields are copied into the
        ' person.
        XPExpr = GeneralPartyInfo.Compile("./Addr")
        NodeIter = GeneralPartyInfo.Select(XPExpr)
        If NodeIter.Count > 0 Then
        End If
    End Sub
End Class
