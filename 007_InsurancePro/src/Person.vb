' Holds one person's record for an insurance policy: name, business name, licence, residence and
' mailing addresses, phones, email, tax number, birth date, marital and relationship values, and
' occupation details. Storage attributes map most of these properties to typed, sized columns, and
' PolicyLinkID plus the Policy object tie the person to an InsPolicy. The two ACORD methods turn
' the values into GeneralPartyInfo and PersonInfo elements owned by a caller-supplied XmlDocument,
' leaving the caller to insert them. GetChanges compares two instances through reflection for
' change tracking. Clone copies the instance and gives the copy its own cloned Policy.
#Region " Imports "
Imports PRISATRO.Utilities
Imports PRISATRO.Utilities.PRISATROConstants
Imports PRISATRO.Utilities.StringHelpers
Imports PRISATRO.Utilities.Database

Imports Cryptography
Imports System.Debug
Imports InsurancePro.Logging
Imports System.Xml
Imports System.Reflection
#End Region

#Region " Person class "

''' <summary>
''' The class maps to tblPerson, and each property with PropertyStorageAttribute maps to a column.
''' Deleted, FullName, Sex, LicensePeriod and Age carry no such attribute. The debugger shows
''' RecordID, which comes from BaseStoredRecord, then FullName.
''' </summary>
<ClassStorageAttribute("tblPerson")>
<DebuggerDisplay("{RecordID}:{FullName}")>
<Runtime.InteropServices.ComVisible(False)>
Public Class Person
    Inherits BaseStoredRecord
    ''' <summary>
    ''' MemberwiseClone copies every field, including those declared in BaseStoredRecord. The
    ''' string, number, date and Boolean fields need nothing more, so only the Policy reference is
    ''' dealt with below.
    ''' </summary>
    Public Function Clone() As Person
        Dim oPerson As Person = DirectCast(MemberwiseClone(), Person)

        ' A Nothing Policy stays Nothing in the copy. Otherwise the copy holds the result of
        ' Policy.Clone rather than the original's InsPolicy reference.
        If Policy IsNot Nothing Then
            oPerson.Policy = Policy.Clone
        End If

        Return oPerson

    End Function
    ''' <summary>
    ''' Returns exactly what Clone returns, including the replaced Policy.
    ''' </summary>
    Public Function Copy() As Person
        Return Clone()
    End Function

#Region " Declarations "
    ''' <summary>
    ''' Backing flag for Deleted, written by Delete and by the Deleted setter. It starts False, and
    ''' Clone carries it over to the copy.
    ''' </summary>
    Private m_bDeleted As Boolean = False
#End Region

    ''' <summary>
    ''' Marks the record only in memory, and nothing is removed here. The Deleted setter can clear
    ''' the flag again.
    ''' </summary>
    <DebuggerStepThrough()> Public Sub Delete()
        m_bDeleted = True
    End Sub

    ''' <summary>
    ''' Returns one entry for each readable public property whose value differs between oPerson and
    ''' this instance. Inherited properties and computed ones such as Age are included. The
    ''' argument's value is the original and this instance's value is the current one. Example:
    ''' oPerson.FirstName "Ann" against Me.FirstName "Anne" gives an entry with PropertyName
    ''' FirstName, OriginalValue Ann and CurrentValue Anne. oPerson is passed ByRef but never
    ''' reassigned.
    ''' </summary>
    Public Function GetChanges(ByRef oPerson As Person) As List(Of ListClasses.PropertyValueChange)
        ' A Nothing argument gives an empty list instead of an exception, so callers can loop over
        ' the result without checking it.
        If oPerson Is Nothing Then Return New List(Of ListClasses.PropertyValueChange)()
        Dim listChanges As List(Of ListClasses.PropertyValueChange) = New List(Of ListClasses.PropertyValueChange)
        Dim pInfo() As PropertyInfo = GetType(Person).GetProperties
        For Each pi As PropertyInfo In pInfo
            Try
                ' FullName only joins FirstName and LastName, which are compared on their own, so
                ' skipping it avoids a duplicate entry. The linked Policy object is also left out.
                Select Case pi.Name
                    Case "FullName", "Policy"
                        Continue For
                End Select
                ' Write-only properties are skipped because GetValue needs a getter.
                If pi.GetGetMethod IsNot Nothing Then
                    ' Both values are typed Object, so the <> comparison is resolved at run time
                    ' from their actual types. Strings, dates, numbers and Booleans therefore
                    ' compare by value, and a pair that cannot be compared throws into the Catch.
                    If (pi.GetValue(Me, Nothing) <> pi.GetValue(oPerson, Nothing)) Then
                        Dim prop As New ListClasses.PropertyValueChange
                        prop.PropertyName = pi.Name
                        prop.OriginalValue = pi.GetValue(oPerson, Nothing)
                        prop.CurrentValue = pi.GetValue(Me, Nothing)
                        listChanges.Add(prop)
                    End If
                End If
            Catch ex As Exception
                ' A property whose read or comparison throws is logged and skipped. The loop goes
                ' on, and the exception does not reach the caller.
                Log(ex.ToString)
            End Try
        Next
        pInfo = Nothing
        Return listChanges
    End Function

    ''' <summary>
    ''' Produces, in order: NameInfo holding PersonName and an optional TaxIdentity, then zero or
    ''' two Addr elements, then an optional Communications element. The elements are created by
    ''' xmldoc but not inserted into it; the caller appends the returned element.
    ''' </summary>
    Public Function ToACORDXMLGeneralPartyInfo(ByVal xmldoc As XmlDocument) As XmlElement
        Dim elem As XmlElement
        Dim elemPI As XmlElement

        elem = xmldoc.CreateElement("GeneralPartyInfo")
        elemPI = xmldoc.CreateElement("NameInfo")
        elem.AppendChild(elemPI)

        Dim elemPN As XmlElement = xmldoc.CreateElement("PersonName")
        elemPI.AppendChild(elemPN)

        elemPN.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "Surname", Me.LastName))
        elemPN.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "GivenName", Me.FirstName))
        ' TaxIdentity is added only when SSN has text, and it goes inside NameInfo after
        ' PersonName. The SSN is written as stored, with TaxIdTypeCd fixed to SSN.
        If Not String.IsNullOrEmpty(Me.SSN) Then
            Dim elemTax = xmldoc.CreateElement("TaxIdentity")
            elemPI.AppendChild(elemTax)
            elemTax.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "TaxIdTypeCd", "SSN"))
            elemTax.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "TaxId", Me.SSN))
        End If

        Dim aryAddress1 As New List(Of String)
        ' With a mailing address, the MailingAddress Addr takes the mailing fields. The
        ' StreetAddress Addr then takes the residence fields if Address1 has text; otherwise it
        ' repeats the mailing lines, city, state and zip. This branch therefore always emits both
        ' Addr types.
        If Not String.IsNullOrEmpty(Me.MailingAddress1) Then
            aryAddress1.Add(Me.MailingAddress1)
            If Not String.IsNullOrEmpty(Me.MailingAddress2) Then aryAddress1.Add(Me.MailingAddress2)
            elem.AppendChild(ACORDXML.CreateAddr(xmldoc, ACORD.Addr.AddressTypes.MailingAddress, aryAddress1.ToArray, Me.MailingCity, String.Empty, Me.MailingState, Me.MailingZipCode))
            If Not String.IsNullOrEmpty(Me.Address1) Then
                aryAddress1.Clear()
                aryAddress1.Add(Me.Address1)
                If Not String.IsNullOrEmpty(Me.Address2) Then aryAddress1.Add(Me.Address2)
                elem.AppendChild(ACORDXML.CreateAddr(xmldoc, ACORD.Addr.AddressTypes.StreetAddress, aryAddress1.ToArray, Me.City, String.Empty, Me.State, Me.ZipCode))
            Else
                ' aryAddress1 still holds the mailing lines here, because it was cleared only in
                ' the branch above.
                elem.AppendChild(ACORDXML.CreateAddr(xmldoc, ACORD.Addr.AddressTypes.StreetAddress, aryAddress1.ToArray, Me.MailingCity, String.Empty, Me.MailingState, Me.MailingZipCode))
            End If
        Else
            ' Without a mailing address, Address1 decides the output. If it has text, the
            ' residence fields are written twice, once as MailingAddress and once as
            ' StreetAddress. If Address1 is empty too, no Addr is written at all.
            aryAddress1.Clear()
            If Not String.IsNullOrEmpty(Me.Address1) Then
                aryAddress1.Add(Me.Address1)
                If Not String.IsNullOrEmpty(Me.Address2) Then aryAddress1.Add(Me.Address2)
                elem.AppendChild(ACORDXML.CreateAddr(xmldoc, ACORD.Addr.AddressTypes.MailingAddress, aryAddress1.ToArray, Me.City, String.Empty, Me.State, Me.ZipCode))
                elem.AppendChild(ACORDXML.CreateAddr(xmldoc, ACORD.Addr.AddressTypes.StreetAddress, aryAddress1.ToArray, Me.City, String.Empty, Me.State, Me.ZipCode))
            End If
        End If

        ' Communications is created when any of Phone, FaxNumber, WorkPhone or EmailAddress has
        ' text. Only Phone, WorkPhone with its optional extension, and EmailAddress add children
        ' below. CellPhone and OtherCellPhone are never written.
        If Not (String.IsNullOrEmpty(Me.Phone) AndAlso String.IsNullOrEmpty(Me.FaxNumber) AndAlso String.IsNullOrEmpty(Me.WorkPhone)) OrElse Not String.IsNullOrEmpty(Me.EmailAddress) Then
            Dim elemComm As XmlElement
            elemComm = xmldoc.CreateElement("Communications")
            elem.AppendChild(elemComm)
            ' Each phone gets its own PhoneInfo with PhoneTypeCd Phone, and CommunicationUseCd
            ' Home or Work tells them apart. The Debug.Assert format checks run only in debug
            ' builds, and the number is written whether or not it passes.
            If Not String.IsNullOrEmpty(Me.Phone) Then
                Dim elemPhone = xmldoc.CreateElement("PhoneInfo")
                elemComm.AppendChild(elemPhone)

                elemPhone.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "PhoneTypeCd", "Phone"))
                elemPhone.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "CommunicationUseCd", "Home"))
                elemPhone.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "PhoneNumber", Me.Phone)) : Debug.Assert(IsValidUSPhoneNumber(Me.Phone))
            End If
            If Not String.IsNullOrEmpty(Me.WorkPhone) Then
                Dim elemPhone = xmldoc.CreateElement("PhoneInfo")
                elemComm.AppendChild(elemPhone)

                elemPhone.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "PhoneTypeCd", "Phone"))
                elemPhone.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "CommunicationUseCd", "Work"))
                elemPhone.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "PhoneNumber", Me.WorkPhone)) : Debug.Assert(IsValidUSPhoneNumber(Me.WorkPhone))

                ' Extension is written only inside the work PhoneInfo, so a WorkPhoneExt without a
                ' WorkPhone is dropped.
                If Not String.IsNullOrEmpty(Me.WorkPhoneExt) Then
                    elemPhone.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "Extension", Me.WorkPhoneExt))
                End If
            End If
            If Not String.IsNullOrEmpty(Me.EmailAddress) Then
                Dim elemEmail = xmldoc.CreateElement("EmailInfo")
                elemComm.AppendChild(elemEmail)

                ' The email is written as stored. As with the phones, a failed assertion does not
                ' keep the value out.
                elemEmail.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "EmailAddr", EmailAddress)) : Debug.Assert(IsValidEmailOrBlankAddress(EmailAddress))
            End If
        End If

        Return elem
    End Function

    ''' <summary>
    ''' Builds a PersonInfo element, also not inserted into xmldoc, with optional GenderCd, BirthDt
    ''' and MaritalStatusCd and an unconditional RelationshipCd. Sex and Marital must not be
    ''' Nothing, since ToUpper is called on them directly.
    ''' </summary>
    Public Function ToACORDXMLPersonInfo(ByVal xmldoc As XmlDocument) As XmlElement
        Dim elem As XmlElement

        elem = xmldoc.CreateElement("PersonInfo")

        ' ToUpper makes the match case-insensitive. M, Male, F or Female map to a one-letter code,
        ' and any other text, including an empty string, writes no GenderCd. The default Sex of
        ' Male gives M.
        Select Case Sex.ToUpper
            Case "M", "MALE"
                elem.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "GenderCd", "M"))
            Case "F", "FEMALE"
                elem.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "GenderCd", "F"))
        End Select

        ' BirthDt is omitted only when DOB equals InvalidDate exactly; otherwise it is formatted
        ' as yyyy-MM-dd.
        If DOB <> InvalidDate Then
            elem.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "BirthDt", DOB.ToString("yyyy-MM-dd")))
        End If
        ' Uses the same scheme as gender: S or Single gives S, and M or Married gives M. The
        ' default Single gives S, and any other value writes no MaritalStatusCd.
        Select Case Marital.ToUpper
            Case "S", "SINGLE"
                elem.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "MaritalStatusCd", "S"))
            Case "M", "MARRIED"
                elem.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "MaritalStatusCd", "M"))
        End Select
        ' Relation goes through ACORDXML.GetRelationshipCode, and the element is appended whatever
        ' Relation holds.
        elem.AppendChild(XMLHelper.CreateSimpleElement(xmldoc, "RelationshipCd", ACORDXML.GetRelationshipCode(Me.Relation)))

        Return elem
    End Function

#Region " Property declarations "


    Public Overridable Property Deleted() As Boolean
        <DebuggerStepThrough()> Get
            Return m_bDeleted
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Boolean)
            m_bDeleted = value
        End Set
    End Property
    ''' <summary>
    ''' Joins the names with a single space, so an empty FirstName leaves a leading space.
    ''' GetChanges skips this property.
    ''' </summary>
    Public Overridable ReadOnly Property FullName() As String
        <DebuggerStepThrough()> Get
            Return String.Format("{0} {1}", FirstName, LastName)
        End Get
    End Property
    Private m_strBusinessName As String = String.Empty
    <PropertyStorageAttribute(SqlDbType.VarChar, Size:=75)>
    Public Overridable Property BusinessName() As String
        <DebuggerStepThrough()> Get
            Return m_strBusinessName
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strBusinessName = value
        End Set
    End Property
    Private m_strDriverLicenseNumber As String = String.Empty
    <PropertyStorageAttribute(SqlDbType.VarChar, Size:=256)>
    Public Overridable Property DrvLicenseNumber() As String
        <DebuggerStepThrough()> Get
            Return m_strDriverLicenseNumber
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strDriverLicenseNumber = value
        End Set
    End Property
    ''' <summary>
    ''' Defaults to Male, so a new Person yields GenderCd M until Sex is changed.
    ''' </summary>
    Private m_strSex As String = "Male"
    Public Overridable Property Sex() As String
        <DebuggerStepThrough()> Get
            Return m_strSex
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strSex = value
        End Set
    End Property

    Private m_strAddress1 As String = String.Empty
    <PropertyStorageAttribute(SqlDbType.VarChar, Size:=100)>
    Public Overridable Property Address1() As String
        <DebuggerStepThrough()> Get
            Return m_strAddress1
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strAddress1 = value
        End Set
    End Property
    Private m_strAddress2 As String = String.Empty
    <PropertyStorageAttribute(SqlDbType.VarChar, Size:=100)>
    Public Overridable Property Address2() As String
        <DebuggerStepThrough()> Get
            Return m_strAddress2
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strAddress2 = value
        End Set
    End Property
    Private m_strCity As String = String.Empty
    <PropertyStorageAttribute(SqlDbType.VarChar, Size:=75)>
    Public Overridable Property City() As String
        <DebuggerStepThrough()> Get
            Return m_strCity
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strCity = value
        End Set
    End Property
    Private m_strState As String = String.Empty
    <PropertyStorageAttribute(SqlDbType.VarChar, Size:=50)>
    Public Overridable Property State() As String
        <DebuggerStepThrough()> Get
            Return m_strState
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strState = value
        End Set
    End Property
    Private m_strZipCode As String = String.Empty
    <PropertyStorageAttribute(SqlDbType.VarChar, Size:=10)>
    Public Overridable Property ZipCode() As String
        <DebuggerStepThrough()> Get
            Return m_strZipCode
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strZipCode = value
        End Set
    End Property
    Private m_strMailingAddress1 As String = String.Empty
    <PropertyStorageAttribute(SqlDbType.VarChar, Size:=100)>
    Public Overridable Property MailingAddress1() As String
        <DebuggerStepThrough()> Get
            Return m_strMailingAddress1
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strMailingAddress1 = value
        End Set
    End Property
    Private m_strMailingAddress2 As String = String.Empty
    <PropertyStorageAttribute(SqlDbType.VarChar, Size:=100)>
    Public Overridable Property MailingAddress2() As String
        <DebuggerStepThrough()> Get
            Return m_strMailingAddress2
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strMailingAddress2 = value
        End Set
    End Property
    Private m_strMailingCity As String = String.Empty
    <PropertyStorageAttribute(SqlDbType.VarChar, Size:=75)>
    Public Overridable Property MailingCity() As String
        <DebuggerStepThrough()> Get
            Return m_strMailingCity
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strMailingCity = value
        End Set
    End Property
    Private m_strMailingState As String = String.Empty
    <PropertyStorageAttribute(SqlDbType.VarChar, Size:=50)>
    Public Overridable Property MailingState() As String
        <DebuggerStepThrough()> Get
            Return m_strMailingState
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strMailingState = value
        End Set
    End Property
    Private m_strMailingZipCode As String = String.Empty
    <PropertyStorageAttribute(SqlDbType.VarChar, Size:=10)>
    Public Overridable Property MailingZipCode() As String
        <DebuggerStepThrough()> Get
            Return m_strMailingZipCode
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strMailingZipCode = value
        End Set
    End Property

    ''' <summary>
    ''' Starts at InvalidNum, and the attribute marks it as a foreign key to InsPolicy. It is kept
    ''' apart from the Policy object, and setting Policy does not change it.
    ''' </summary>
    Private m_iPolicyLinkID As Integer = InvalidNum
    <PropertyStorageAttribute(SqlDbType.Int, ForeignKeyClassType:=GetType(InsPolicy))>
    Public Overridable Property PolicyLinkID() As Integer
        <DebuggerStepThrough()> Get
            Return m_iPolicyLinkID
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Integer)
            m_iPolicyLinkID = value
        End Set
    End Property

    Private m_strFirstName As String = String.Empty
    <PropertyStorageAttribute(SqlDbType.VarChar, Size:=50)>
    Public Overridable Property FirstName() As String
        <DebuggerStepThrough()> Get
            Return m_strFirstName
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strFirstName = value
        End Set
    End Property

    Private m_strLastName As String = String.Empty
    <PropertyStorageAttribute(SqlDbType.VarChar, Size:=50)>
    Public Overridable Property LastName() As String
        <DebuggerStepThrough()> Get
            Return m_strLastName
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strLastName = value
        End Set
    End Property

    Private m_strLicensePeriod As String = String.Empty
    Public Overridable Property LicensePeriod() As String
        <DebuggerStepThrough()> Get
            Return m_strLicensePeriod
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strLicensePeriod = value
        End Set
    End Property

    Private m_strPhone As String = String.Empty
    <PropertyStorageAttribute(SqlDbType.VarChar, Size:=25)>
    Public Overridable Property Phone() As String
        <DebuggerStepThrough()> Get
            Return m_strPhone
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strPhone = value
        End Set
    End Property
    Private m_strWorkPhone As String = String.Empty
    <PropertyStorageAttribute(SqlDbType.VarChar, Size:=25)>
    Public Overridable Property WorkPhone() As String
        <DebuggerStepThrough()> Get
            Return m_strWorkPhone
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strWorkPhone = value
        End Set
    End Property
    Private m_strWorkPhoneExt As String = String.Empty
    <PropertyStorageAttribute(SqlDbType.VarChar, Size:=15)>
    Public Overridable Property WorkPhoneExt() As String
        <DebuggerStepThrough()> Get
            Return m_strWorkPhoneExt
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strWorkPhoneExt = value
        End Set
    End Property
    Private m_strCellPhone As String = String.Empty
    <PropertyStorageAttribute(SqlDbType.VarChar, Size:=25)>
    Public Overridable Property CellPhone() As String
        <DebuggerStepThrough()> Get
            Return m_strCellPhone
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strCellPhone = value
        End Set
    End Property

    Private m_strSSN As String = String.Empty
    <PropertyStorageAttribute(SqlDbType.VarChar, Size:=256)>
    Public Overridable Property SSN() As String
        <DebuggerStepThrough()> Get
            Return m_strSSN
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strSSN = value
        End Set
    End Property

    Private m_strFaxNumber As String = String.Empty
    <PropertyStorageAttribute(SqlDbType.VarChar, Size:=25)>
    Public Overridable Property FaxNumber() As String
        <DebuggerStepThrough()> Get
            Return m_strFaxNumber
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strFaxNumber = value
        End Set
    End Property

    Private m_strEmailAddress As String = String.Empty
    <PropertyStorageAttribute(SqlDbType.VarChar, Size:=75)>
    Public Overridable Property EmailAddress() As String
        <DebuggerStepThrough()> Get
            Return m_strEmailAddress
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strEmailAddress = value
        End Set
    End Property

    Private m_bIsACompany As Boolean = False
    <PropertyStorageAttribute(SqlDbType.Bit)>
    Public Overridable Property IsACompany() As Boolean
        <DebuggerStepThrough()> Get
            Return m_bIsACompany
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Boolean)
            m_bIsACompany = value
        End Set
    End Property

    ''' <summary>
    ''' Set once at construction to LocalTime's date minus 30 years. With no policy date applied and
    ''' IsValidDate accepting it, Age works out to 30 on that same day.
    ''' </summary>
    Private m_dtDOB As Date = LocalTime.Date.AddYears(-30)
    <PropertyStorageAttribute(SqlDbType.DateTime)>
    Public Overridable Property DOB() As Date
        <DebuggerStepThrough()> Get
            Return m_dtDOB
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Date)
            m_dtDOB = value
        End Set
    End Property

    ''' <summary>
    ''' Clone replaces this reference with its own copy, and GetChanges skips it. When it has a
    ''' valid EffectiveDate, Age measures against that date.
    ''' </summary>
    Private m_Policy As InsPolicy = Nothing
    <PropertyStorageAttribute(SqlDbType.Variant)>
    Public Overridable Property Policy() As InsPolicy
        <DebuggerStepThrough()> Get
            Return m_Policy
        End Get
        <DebuggerStepThrough()> Set(ByVal value As InsPolicy)
            m_Policy = value
        End Set
    End Property

    ''' <summary>
    ''' Counts whole years from DOB to a reference date. That date is Policy.EffectiveDate when an
    ''' attached Policy has a valid effective date, and LocalTime() otherwise. An invalid DOB trips
    ''' the assertion in debug builds and returns 0.
    ''' </summary>
    Public Overridable ReadOnly Property Age As Integer
        <DebuggerStepThrough>
        Get
            Dim dt As Date = LocalTime()
            Debug.Assert(IsValidDate(DOB) = True)
            If Not IsValidDate(DOB) Then Return 0
            If Policy IsNot Nothing Then
                If IsValidDate(Policy.EffectiveDate) Then
                    dt = Policy.EffectiveDate
                End If
            End If

            ' Takes the difference in years, then subtracts one if this year's birthday is still
            ' after the reference date. Example: a year difference of 40 with the birthday later
            ' in that year makes DOB.AddYears(40) > dt, giving 39. On or after the birthday it
            ' stays 40.
            Dim iAge As Integer = dt.Year - DOB.Year
            If DOB.AddYears(iAge) > dt Then
                iAge -= 1
            End If
            Return iAge
        End Get
    End Property

    ''' <summary>
    ''' Defaults to Single, which ToACORDXMLPersonInfo maps to S.
    ''' </summary>
    Private m_strMarital As String = "Single"
    <PropertyStorageAttribute(SqlDbType.VarChar, Size:=1)>
    Public Overridable Property Marital() As String
        <DebuggerStepThrough()> Get
            Return m_strMarital
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strMarital = value
        End Set
    End Property
    ''' <summary>
    ''' Defaults to Insured. ToACORDXMLPersonInfo passes the value to ACORDXML.GetRelationshipCode
    ''' for RelationshipCd.
    ''' </summary>
    Private m_strRelation As String = "Insured"
    <PropertyStorageAttribute(SqlDbType.VarChar, Size:=1)>
    Public Overridable Property Relation() As String
        <DebuggerStepThrough()> Get
            Return m_strRelation
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strRelation = value
        End Set
    End Property

    Private m_strStateLicensed As String = String.Empty
    <PropertyStorageAttribute(SqlDbType.VarChar, Size:=2)>
    Public Overridable Property StateLicensed() As String
        <DebuggerStepThrough()> Get
            Return m_strStateLicensed
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strStateLicensed = value
        End Set
    End Property

#Region " Other policy holder additional info "
    ''' <summary>
    ''' This group and the occupation and education fields below are stored and compared by
    ''' GetChanges. Neither ACORD method writes them.
    ''' </summary>
    Private m_strOtherCellPhone As String = String.Empty
    <PropertyStorageAttribute(SqlDbType.VarChar, Size:=25)>
    Public Overridable Property OtherCellPhone() As String
        <DebuggerStepThrough()> Get
            Return m_strOtherCellPhone
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strOtherCellPhone = value
        End Set
    End Property

    Private m_strOccup As String = String.Empty
    <PropertyStorageAttribute(SqlDbType.VarChar, Size:=50)>
    Public Overridable Property Occup() As String
        <DebuggerStepThrough()> Get
            Return m_strOccup
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strOccup = value
        End Set
    End Property

    Private m_strOccIndustry As String = String.Empty
    <PropertyStorageAttribute(SqlDbType.VarChar, Size:=75)>
    Public Overridable Property OccIndustry() As String
        <DebuggerStepThrough()> Get
            Return m_strOccIndustry
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strOccIndustry = value
        End Set
    End Property

    Private m_strEdLevel As String = String.Empty
    <PropertyStorageAttribute(SqlDbType.VarChar, Size:=40)>
    Public Overridable Property EdLevel() As String
        <DebuggerStepThrough()> Get
            Return m_strEdLevel
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strEdLevel = value
        End Set
    End Property
#End Region

#End Region


End Class

#End Region
