Imports System.Xml
Imports System.Runtime.CompilerServices
Imports PRISATRO.Utilities
Imports PRISATRO.Utilities.PRISATROConstants
Imports PRISATRO.Utilities.StringHelpers

''' <summary>
''' The ACORD XML parts of a person (an insured, a driver) that the desktop's ACORD export writes,
''' taken over from the desktop's copy of Person, which stays out of the build.
''' </summary>
Public Module PersonACORDXML

    ''' <summary>
    ''' Builds a GeneralPartyInfo element from name, SSN, addresses and contact fields. Empty
    ''' optional fields produce no element. The element is created in xmldoc but not attached to
    ''' it; the caller places it.
    ''' </summary>
    <Extension()> Public Function ToACORDXMLGeneralPartyInfo(ByVal person As Person, ByVal xmldoc As XmlDocument) As XmlElement
        Dim elem As XmlElement
        Dim elemPI As XmlElement

        elem = xmldoc.CreateElement("GeneralPartyInfo")
        elemPI = xmldoc.CreateElement("NameInfo")
        elem.AppendChild(elemPI)

        Dim elemPN As XmlElement = xmldoc.CreateElement("PersonName")
        elemPI.AppendChild(elemPN)

        elemPN.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "Surname", person.LastName))
        elemPN.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "GivenName", person.FirstName))
        ' TaxIdentity is added to NameInfo after PersonName and only when an SSN is present.
        ' An empty SSN leaves no tax element.
        If Not String.IsNullOrEmpty(person.SSN) Then
            Dim elemTax = xmldoc.CreateElement("TaxIdentity")
            elemPI.AppendChild(elemTax)
            elemTax.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "TaxIdTypeCd", "SSN"))
            elemTax.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "TaxId", person.SSN))
        End If

        Dim aryAddress1 As New List(Of String)
        If Not String.IsNullOrEmpty(person.MailingAddress1) Then
            aryAddress1.Add(person.MailingAddress1)
            If Not String.IsNullOrEmpty(person.MailingAddress2) Then aryAddress1.Add(person.MailingAddress2)
            elem.AppendChild(ACORDXML.CreateAddr(xmldoc, ACORD.Addr.AddressTypes.MailingAddress, aryAddress1.ToArray, person.MailingCity, String.Empty, person.MailingState, person.MailingZipCode))
            ' When there is a mailing address, the street address is taken from Address1 if
            ' present. Otherwise the mailing lines, city, state and ZIP are written again as
            ' the street address, so both address types are always emitted.
            If Not String.IsNullOrEmpty(person.Address1) Then
                aryAddress1.Clear()
                aryAddress1.Add(person.Address1)
                If Not String.IsNullOrEmpty(person.Address2) Then aryAddress1.Add(person.Address2)
                elem.AppendChild(ACORDXML.CreateAddr(xmldoc, ACORD.Addr.AddressTypes.StreetAddress, aryAddress1.ToArray, person.City, String.Empty, person.State, person.ZipCode))
            Else
                elem.AppendChild(ACORDXML.CreateAddr(xmldoc, ACORD.Addr.AddressTypes.StreetAddress, aryAddress1.ToArray, person.MailingCity, String.Empty, person.MailingState, person.MailingZipCode))
            End If
        Else
            ' With no mailing address, Address1 is written as both the mailing and the street
            ' address. If Address1 is also empty, no address element is written.
            aryAddress1.Clear()
            If Not String.IsNullOrEmpty(person.Address1) Then
                aryAddress1.Add(person.Address1)
                If Not String.IsNullOrEmpty(person.Address2) Then aryAddress1.Add(person.Address2)
                elem.AppendChild(ACORDXML.CreateAddr(xmldoc, ACORD.Addr.AddressTypes.MailingAddress, aryAddress1.ToArray, person.City, String.Empty, person.State, person.ZipCode))
                elem.AppendChild(ACORDXML.CreateAddr(xmldoc, ACORD.Addr.AddressTypes.StreetAddress, aryAddress1.ToArray, person.City, String.Empty, person.State, person.ZipCode))
            End If
        End If

        ' Communications is created when any phone field or the email is filled. Only Phone,
        ' WorkPhone and EmailAddress add children below.
        If Not (String.IsNullOrEmpty(person.Phone) AndAlso String.IsNullOrEmpty(person.FaxNumber) AndAlso String.IsNullOrEmpty(person.WorkPhone)) OrElse Not String.IsNullOrEmpty(person.EmailAddress) Then
            Dim elemComm As XmlElement
            elemComm = xmldoc.CreateElement("Communications")
            elem.AppendChild(elemComm)
            If Not String.IsNullOrEmpty(person.Phone) Then
                Dim elemPhone = xmldoc.CreateElement("PhoneInfo")
                elemComm.AppendChild(elemPhone)

                elemPhone.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "PhoneTypeCd", "Phone"))
                elemPhone.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "CommunicationUseCd", "Home"))
                ' The assert checks the format only in debug builds. In release the number is
                ' written exactly as stored.
                elemPhone.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "PhoneNumber", person.Phone)) : Debug.Assert(IsValidUSPhoneNumber(person.Phone))
            End If
            If Not String.IsNullOrEmpty(person.WorkPhone) Then
                Dim elemPhone = xmldoc.CreateElement("PhoneInfo")
                elemComm.AppendChild(elemPhone)

                elemPhone.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "PhoneTypeCd", "Phone"))
                elemPhone.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "CommunicationUseCd", "Work"))
                elemPhone.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "PhoneNumber", person.WorkPhone)) : Debug.Assert(IsValidUSPhoneNumber(person.WorkPhone))

                ' An extension is written only under the work phone entry, never on its own.
                If Not String.IsNullOrEmpty(person.WorkPhoneExt) Then
                    elemPhone.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "Extension", person.WorkPhoneExt))
                End If
            End If
            If Not String.IsNullOrEmpty(person.EmailAddress) Then
                Dim elemEmail = xmldoc.CreateElement("EmailInfo")
                elemComm.AppendChild(elemEmail)

                elemEmail.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "EmailAddr", person.EmailAddress)) : Debug.Assert(IsValidEmailOrBlankAddress(person.EmailAddress))
            End If
        End If

        Return elem
    End Function

    ''' <summary>
    ''' Builds a PersonInfo element with gender, birth date, marital status and relationship
    ''' codes. The element is not attached to xmldoc.
    ''' </summary>
    <Extension()> Public Function ToACORDXMLPersonInfo(ByVal person As Person, ByVal xmldoc As XmlDocument) As XmlElement
        Dim elem As XmlElement

        elem = xmldoc.CreateElement("PersonInfo")

        ' ToUpper accepts either the single letter or the full word in any case. Any other
        ' value leaves GenderCd out rather than guessing.
        Select Case person.Sex.ToUpper
            Case "M", "MALE"
                elem.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "GenderCd", "M"))
            Case "F", "FEMALE"
                elem.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "GenderCd", "F"))
        End Select

        ' A DOB equal to InvalidDate leaves BirthDt out. Any other date is written as
        ' yyyy-MM-dd.
        If person.DOB <> InvalidDate Then
            elem.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "BirthDt", person.DOB.ToString("yyyy-MM-dd")))
        End If
        ' Only single and married map to a code. Any other marital value omits
        ' MaritalStatusCd.
        Select Case person.Marital.ToUpper
            Case "S", "SINGLE"
                elem.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "MaritalStatusCd", "S"))
            Case "M", "MARRIED"
                elem.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "MaritalStatusCd", "M"))
        End Select
        ' RelationshipCd is always written, whatever Relation holds.
        elem.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "RelationshipCd", ACORDXML.GetRelationshipCode(person.Relation)))

        Return elem
    End Function

End Module
