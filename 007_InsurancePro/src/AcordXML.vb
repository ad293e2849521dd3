' Maps ACORD insurance XML to .NET objects and builds one ACORD element from fields.
' ACORDEntity.ReadXMLNodes walks an element's children and uses reflection to copy each child's
' text into the same-named property of the current object. When a property's type name begins with
' ACORD, it instead creates and fills a nested object. The ACORD namespace classes are property
' bags that ReadXMLNodes or XmlSerializer fill. ACORDPolicyXML.Deserialize hands a whole document
' to XmlSerializer, registering the entity classes so that items of its PolicyEntitySet list can
' carry those derived types. ACORDXMLSignonRq builds a SignonRq element from its fields inside a
' caller-supplied XmlDocument.
Imports System.Xml
Imports System.Reflection
Imports System.Xml.Serialization
Imports System.IO

''' <summary>
''' Base for the entity classes: a subclass gains ReadXMLNodes and is filled from XML purely by
''' matching element names to its public property names.
''' </summary>
Public Class ACORDEntity


    ''' <summary>
    ''' Fills this object from the direct children of node only; deeper levels are reached only
    ''' through the nested-entity branch below, which calls ReadXMLNodes again on the child element.
    ''' Properties with no matching element keep their current values. Text and comment children are
    ''' looked up by node names such as #text, which match no property.
    ''' </summary>
    Public Sub ReadXMLNodes(ByVal node As System.Xml.XmlNode)

        Dim MyProperty As System.Reflection.PropertyInfo = Nothing

        For Each subnode As XmlNode In node.ChildNodes

            ' GetProperty is case-sensitive and sees public properties only, so an element named
            ' surname will not fill Surname; a child with no matching property is skipped without
            ' error.
            MyProperty = Me.GetType.GetProperty(subnode.Name)
            If Not MyProperty Is Nothing Then

                ' Compares the type's simple name, without namespace, in upper case. Any type so
                ' named must have a public parameterless constructor and a ReadXMLNodes method,
                ' because the lookups below return Nothing otherwise and the following Invoke then
                ' fails.
                If MyProperty.PropertyType.Name.ToUpper.StartsWith("ACORD") Then
                    Dim XMLSerializerSuperType As System.Reflection.ConstructorInfo = MyProperty.PropertyType.GetConstructor(Type.EmptyTypes)
                    Dim var As Object
                    var = XMLSerializerSuperType.Invoke(Nothing)

                    ' The new instance is stored before it is filled, so it replaces any earlier
                    ' value of the property, and fields it does not find in subnode stay at their
                    ' defaults.
                    MyProperty.SetValue(Me, var, Nothing)
                    Dim readXMLChildNodesMethodInfo As System.Reflection.MethodInfo = MyProperty.PropertyType.GetMethod("ReadXMLNodes")
                    ' Calls ReadXMLNodes late-bound on the value just stored, passing the child
                    ' element, so the nested object reads that element's own children.
                    readXMLChildNodesMethodInfo.Invoke(MyProperty.GetValue(Me, Nothing), New Object() {subnode})
                Else

                    ' Dispatches on the upper-cased simple type name, which is DATETIME, INT32,
                    ' DOUBLE, STRING or BOOLEAN; any other name, including a Nullable type, takes
                    ' Case Else.
                    Select Case MyProperty.PropertyType.Name.ToUpper

                        ' Expects fixed positions: year in characters 0 to 3, month 5 to 6, day 8
                        ' to 9, and, when the text is longer than 10 characters, hour 11 to 12 and
                        ' minute 14 to 15. The characters between are not checked. A
                        ' yyyy-MM-ddTHH:mm value of 16 characters fills all five parts, and a
                        ' 10-character value gives midnight. Text shorter than 10 characters, or
                        ' 11 to 15 characters long, makes Substring throw. Seconds are always 0.
                        Case GetType(Date).Name.ToUpper, GetType(Date).Name.ToUpper

                            'Parse the string into different parts
                            Dim str As String = subnode.InnerText
                            Dim y As Integer = 1900
                            Dim m As Integer = 1
                            Dim d As Integer = 1
                            Dim h As Integer = 0
                            Dim min As Integer = 0
                            y = Integer.Parse(str.Substring(0, 4))
                            m = Integer.Parse(str.Substring(5, 2))
                            d = Integer.Parse(str.Substring(8, 2))
                            If str.Length > 10 Then
                                h = Integer.Parse(str.Substring(11, 2))
                                min = Integer.Parse(str.Substring(14, 2))
                            End If
                            ' The Date constructor throws when a part is out of range, such as
                            ' month 13 or day 31 of a 30-day month.
                            MyProperty.SetValue(Me, New Date(y, m, d, h, min, 0), Nothing)

                        Case GetType(Integer).Name.ToUpper

                            ' Integer.Parse allows surrounding whitespace and a sign but throws on
                            ' empty text, decimals or other characters.
                            MyProperty.SetValue(Me, Integer.Parse(subnode.InnerText), Nothing)

                        Case GetType(Double).Name.ToUpper

                            ' Double.Parse uses the current culture, so whether a value such as
                            ' 1.5 reads correctly depends on that culture's decimal separator.
                            MyProperty.SetValue(Me, Double.Parse(subnode.InnerText), Nothing)

                        Case GetType(String).Name.ToUpper

                            MyProperty.SetValue(Me, subnode.InnerText, Nothing)

                        Case GetType(Boolean).Name.ToUpper

                            ' Boolean.Parse accepts True or False in any case and with surrounding
                            ' whitespace; 1 and 0 throw.
                            MyProperty.SetValue(Me, Boolean.Parse(subnode.InnerText), Nothing)

                        Case Else

                            ' Any other property type receives the raw element text, so the
                            ' property must be assignable from a String.
                            MyProperty.SetValue(Me, subnode.InnerText, Nothing)

                    End Select

                End If

            End If

        Next


    End Sub

End Class
Namespace ACORD

    ''' <summary>
    ''' Request subtype of ACORDPolicyXML with no members of its own.
    ''' </summary>
    Public Class HomePolicyQuoteInqRq
        Inherits ACORDPolicyXML


    End Class

    ''' <summary>
    ''' Deserialize registers this subtype as an extra type, so XmlSerializer can resolve it where
    ''' an xsi:type attribute names it.
    ''' </summary>
    Public Class PersAutoPolicyQuoteInqRq
        Inherits ACORDPolicyXML


    End Class

    ''' <summary>
    ''' The entity classes from here on are plain property bags: ReadXMLNodes fills them by element
    ''' name, and XmlSerializer uses the same property names.
    ''' </summary>
    Public Class CommlName
        Inherits ACORDEntity

        ''' <summary>
        ''' IsNullable:=True makes XmlSerializer write a Nothing value as an empty element marked
        ''' xsi:nil instead of leaving the element out.
        ''' </summary>
        <XmlElementAttribute(IsNullable:=True)>
        Public Property CommercialName As String
        <XmlElementAttribute(IsNullable:=True)>
        Public Property IndexName As String

    End Class

    Public Class FamilyName
        Inherits ACORDEntity

        <XmlElementAttribute(IsNullable:=True)>
        Public Property TitlePrefix As String
        <XmlElementAttribute(IsNullable:=True)>
        Public Property FamilyNames As String
        <XmlElementAttribute(IsNullable:=True)>
        Public Property Surname As String
        <XmlElementAttribute(IsNullable:=True)>
        Public Property NameSuffix As String

    End Class

    ''' <summary>
    ''' Groups three name forms, each a nested entity that may be Nothing: a commercial name, a
    ''' family name and a single person's name.
    ''' </summary>
    Public Class NameInfo
        Inherits ACORDEntity

        <XmlElementAttribute(IsNullable:=True)>
        Public Property CommlName As CommlName
        <XmlElementAttribute(IsNullable:=True)>
        Public Property FamilyName As FamilyName
        <XmlElementAttribute(IsNullable:=True)>
        Public Property PersonName As PersonName

    End Class

    Public Class PersonInfo
        Inherits ACORDEntity

        <XmlElementAttribute(IsNullable:=True)>
        Public Property GenderCd As String
        ''' <summary>
        ''' ReadXMLNodes reads Date properties through its fixed-position date branch, so an element
        ''' without a time sets midnight.
        ''' </summary>
        <XmlElementAttribute(IsNullable:=True)>
        Public Property BirthDt As Date
        <XmlElementAttribute(IsNullable:=True)>
        Public Property DeathDt As Date
        <XmlElementAttribute(IsNullable:=True)>
        Public Property MaritalStatusCd As String
        <XmlElementAttribute(IsNullable:=True)>
        Public Property OccupationDesc As String
        <XmlElementAttribute(IsNullable:=True)>
        Public Property TitleRelationshipCd As String
        ''' <summary>
        ''' ReadXMLNodes reads Integer properties with Integer.Parse, so the element must hold a
        ''' whole number.
        ''' </summary>
        <XmlElementAttribute(IsNullable:=True)>
        Public Property LengthTimeEmployed As Integer
        <XmlElementAttribute(IsNullable:=True)>
        Public Property LengthTimeCurrentOccupation As Integer
        <XmlElementAttribute(IsNullable:=True)>
        Public Property LengthTimeWithPreviousEmployer As Integer
        <XmlElementAttribute(IsNullable:=True)>
        Public Property EmployerCd As String
        <XmlElementAttribute(IsNullable:=True)>
        Public Property EmployerDesc As String
        <XmlElementAttribute(IsNullable:=True)>
        Public Property MiscParty As String
        <XmlElementAttribute(IsNullable:=True)>
        Public Property MembershipInfo As String
        ''' <summary>
        ''' ReadXMLNodes reads this value with Boolean.Parse, so the element text must be True or
        ''' False.
        ''' </summary>
        <XmlElementAttribute(IsNullable:=True)>
        Public Property DoNotSolicitInd As Boolean
        <XmlElementAttribute(IsNullable:=True)>
        Public Property CitizenshipCountryCd As String
        <XmlElementAttribute(IsNullable:=True)>
        Public Property NumDependents As Integer
        <XmlElementAttribute(IsNullable:=True)>
        Public Property EducationLevel As String
        <XmlElementAttribute(IsNullable:=True)>
        Public Property CoInsuredSameAddressInsuredInd As Boolean

    End Class

    Public Class PersonName
        Inherits ACORDEntity

        <XmlElementAttribute(IsNullable:=True)>
        Public Property Surname As String
        <XmlElementAttribute(IsNullable:=True)>
        Public Property GivenName As String
        <XmlElementAttribute(IsNullable:=True)>
        Public Property OtherGivenName As String
        <XmlElementAttribute(IsNullable:=True)>
        Public Property TitlePrefix As String
        <XmlElementAttribute(IsNullable:=True)>
        Public Property NameSuffix As String
        <XmlElementAttribute(IsNullable:=True)>
        Public Property NickName As String

    End Class

    Public Class GeneralPartyInfo
        Inherits ACORDEntity

        <XmlElementAttribute(IsNullable:=True)>
        Public Property NameInfo As NameInfo
        ''' <summary>
        ''' The element name is taken from the property name, so both ReadXMLNodes and XmlSerializer
        ''' look for an Address element here even though the type is Addr.
        ''' </summary>
        <XmlElementAttribute(IsNullable:=True)>
        Public Property Address As Addr

    End Class

    Public Class InsuredOrPrincipal
        Inherits ACORDEntity

        <XmlElementAttribute(IsNullable:=True)>
        Public Property GeneralPartyInfo As GeneralPartyInfo
        <XmlElementAttribute(IsNullable:=True)>
        Public Property InsuredOrPrincipalInfo As InsuredOrPrincipalInfo

    End Class

    Public Class InsuredOrPrincipalInfo
        Inherits ACORDEntity

        <XmlElementAttribute(IsNullable:=True)>
        Public Property InsuredOrPrincipalRoleCd As String
        <XmlElementAttribute(IsNullable:=True)>
        Public Property PersonInfo As PersonInfo

    End Class

    Public Class Addr
        Inherits ACORDEntity

        <XmlElementAttribute(IsNullable:=True)>
        Public Property AddrTypeCd As String
        <XmlElementAttribute(IsNullable:=True)>
        Public Property Addr1 As String
        <XmlElementAttribute(IsNullable:=True)>
        Public Property Addr2 As String
        <XmlElementAttribute(IsNullable:=True)>
        Public Property Addr3 As String
        <XmlElementAttribute(IsNullable:=True)>
        Public Property Addr4 As String
        <XmlElementAttribute(IsNullable:=True)>
        Public Property City As String
        <XmlElementAttribute(IsNullable:=True)>
        Public Property StateProvCd As String
        <XmlElementAttribute(IsNullable:=True)>
        Public Property StateProv As String
        <XmlElementAttribute(IsNullable:=True)>
        Public Property PostalCode As String
        <XmlElementAttribute(IsNullable:=True)>
        Public Property County As String
        <XmlElementAttribute(IsNullable:=True)>
        Public Property Country As String

        ''' <summary>
        ''' AddrTypeCd is a plain String, so nothing in this class restricts it to these names.
        ''' </summary>
        Public Enum AddressTypes
            BillingAddress
            BranchOffice
            ContributingAddress
            DataBackupStorageAddress
            DuplicateRecordsAddress
            FurthestTerminalAddress
            GaragingAddress
            GarageAddress
            InsuredsAddress
            JobSite
            LeaderAddress
            LegalAddr
            MailingAddress
            ManufacturingAddress
            Marina
            MilitaryBaseAddress
            PhysicalRisk
            PointOfDepartureAddress
            PointOfDestinationAddress
            PreviousAddress
            PrivateDock
            PublicDock
            RecipientAddress
            RentedToOthers
            ShippingAddress
            SoftwareBackupStorageAddress
            Storage
            StreetAddress
            Terminal
        End Enum

    End Class

End Namespace
''' <summary>
''' XmlSerializer expects this root element name for an ACORDPolicyXML and throws
''' InvalidOperationException when the document's root differs.
''' </summary>
<XmlRoot("PersAutoPolicyQuoteInqRq")>
Public Class ACORDPolicyXML

    ''' <summary>
    ''' The New initializer makes the list exist before deserialization adds to it. Items are
    ''' written as ACORDEntity elements. A derived item carries an xsi:type attribute naming its
    ''' class, which XmlSerializer resolves only for types it was given, hence the extra types in
    ''' Deserialize.
    ''' </summary>
    Public Property PolicyEntitySet As New List(Of ACORDEntity)
    ''' <summary>
    ''' Builds a new serializer on every call and reads the whole string; malformed XML or an
    ''' unexpected root makes this throw InvalidOperationException.
    ''' </summary>
    Public Shared Function Deserialize(ByVal XmlContent As String) As ACORDPolicyXML

        Dim sr As New StringReader(XmlContent)

        Dim xmltypes As New List(Of Type)
        ' These extra types are the classes XmlSerializer can meet under an xsi:type in this
        ' document; a class absent from this list cannot be read that way.
        xmltypes.Add(GetType(ACORD.Addr))
        xmltypes.Add(GetType(ACORD.PersAutoPolicyQuoteInqRq))
        xmltypes.Add(GetType(ACORD.CommlName))
        xmltypes.Add(GetType(ACORDEntity))
        xmltypes.Add(GetType(ACORD.FamilyName))
        xmltypes.Add(GetType(ACORD.GeneralPartyInfo))
        xmltypes.Add(GetType(ACORDHomeXML))
        xmltypes.Add(GetType(ACORD.InsuredOrPrincipal))
        xmltypes.Add(GetType(ACORD.InsuredOrPrincipalInfo))
        xmltypes.Add(GetType(ACORD.NameInfo))
        xmltypes.Add(GetType(ACORD.PersonInfo))
        xmltypes.Add(GetType(ACORD.PersonName))

        Dim XmlSerializer As New XmlSerializer(GetType(ACORDPolicyXML), xmltypes.ToArray)


        ' The serializer's root type is ACORDPolicyXML, so the result already has that type and
        ' CType only narrows the Object return.
        Return CType(XmlSerializer.Deserialize(sr), ACORDPolicyXML)

    End Function


End Class

''' <summary>
''' Home variant with no members of its own; Deserialize registers it as an extra type.
''' </summary>
Public Class ACORDHomeXML

    Inherits ACORDPolicyXML


End Class

''' <summary>
''' Builds the ACORD SignonRq element from plain fields. Construct it with a document or assign
''' XMLDoc, fill the fields or call SetDefaultValues, then call ToACORDXML and attach the returned
''' element.
''' </summary>
Public Class ACORDXMLSignonRq
    'Member Variables
    Private _XMLDoc As XmlDocument
    Private _CustomerLoginID As String
    Private _CustomerSPName As String
    Private _CustomerPassword As String
    ''' <summary>
    ''' Written as EncryptionTypeCd, and only when a password is set.
    ''' </summary>
    Private _CustomerPasswordEncoding As String
    Private _Organization As String
    Private _ClientAppName As String
    Private _ClientAppVersion As String
    ''' <summary>
    ''' Always written as CustLangPref, whatever the other fields hold.
    ''' </summary>
    Public Const LanguagePref As String = "English"
    ''' <summary>
    ''' DateTime.MinValue stands for no date, and ToACORDXML omits ClientDt for it.
    ''' </summary>
    Private _ClientDate As DateTime

#Region "Properties"

    ''' <summary>
    ''' Document that creates every element ToACORDXML returns; the elements are owned by it but not
    ''' inserted into it.
    ''' </summary>
    Public Property XMLDoc() As XmlDocument
        Get
            Return _XMLDoc
        End Get
        Set(ByVal value As XmlDocument)
            _XMLDoc = value
        End Set
    End Property
    Public Property CustomerLoginID() As String
        Get
            Return _CustomerLoginID
        End Get
        Set(ByVal value As String)
            _CustomerLoginID = value
        End Set
    End Property
    Public Property CustomerSPName() As String
        Get
            Return _CustomerSPName
        End Get
        Set(ByVal value As String)
            _CustomerSPName = value
        End Set
    End Property
    ''' <summary>
    ''' A non-empty password makes ToACORDXML write both SignonPswd and CustPswd.
    ''' </summary>
    Public Property CustomerPassword() As String
        Get
            Return _CustomerPassword
        End Get
        Set(ByVal value As String)
            _CustomerPassword = value
        End Set
    End Property
    Public Property CustomerPasswordEncoding() As String
        Get
            Return _CustomerPasswordEncoding
        End Get
        Set(ByVal value As String)
            _CustomerPasswordEncoding = value
        End Set
    End Property
    Public Property Organization() As String
        Get
            Return _Organization
        End Get
        Set(ByVal value As String)
            _Organization = value
        End Set
    End Property
    Public Property ClientAppName() As String
        Get
            Return _ClientAppName
        End Get
        Set(ByVal value As String)
            _ClientAppName = value
        End Set
    End Property
    Public Property ClientAppVersion() As String
        Get
            Return _ClientAppVersion
        End Get
        Set(ByVal value As String)
            _ClientAppVersion = value
        End Set
    End Property
    Public Property ClientDate() As DateTime
        Get
            Return _ClientDate
        End Get
        Set(ByVal value As DateTime)
            _ClientDate = value
        End Set
    End Property


#End Region

#Region "Public Functions"
    'Constructors
    Public Sub New()

        ' XMLDoc stays Nothing here, so it must be set before ToACORDXML, whose first step calls
        ' XMLDoc.CreateElement.
        Me.XMLDoc = Nothing
        'initialization code

        ClearValues()

    End Sub
    Public Sub New(ByVal doc As XmlDocument)

        Me.XMLDoc = doc
        'initialization code

        ClearValues()

    End Sub

    ''' <summary>
    ''' After this call, ToACORDXML produces a SignonRq holding only CustLangPref, because every
    ''' string is empty and the MinValue date counts as no date.
    ''' </summary>
    Public Sub ClearValues()

        _CustomerLoginID = String.Empty
        _CustomerSPName = String.Empty
        _CustomerPassword = String.Empty
        _CustomerPasswordEncoding = String.Empty
        _Organization = String.Empty
        _ClientAppName = String.Empty
        _ClientAppVersion = String.Empty
        _ClientDate = DateTime.MinValue

    End Sub

    ''' <summary>
    ''' Fills the client-application fields and the date but leaves login and password empty.
    ''' ToACORDXML then writes ClientDt, CustLangPref and ClientApp, with no SignonPswd.
    ''' </summary>
    Public Sub SetDefaultValues()

        _CustomerLoginID = String.Empty
        _CustomerSPName = String.Empty
        _CustomerPassword = String.Empty
        _CustomerPasswordEncoding = "NONE"
        _Organization = "ExampleOrg"
        _ClientAppName = "InsurancePro"
        ' The program's own version (ClickOnce deployment, which gave the deployed version, is
        ' not to be had under Mono).
        _ClientAppVersion = My.Application.Info.Version.ToString
        ' Only the Date part of LocalTime is kept, matching the yyyy-MM-dd format that ToACORDXML
        ' writes.
        _ClientDate = LocalTime.Date

    End Sub

    Private Function HasValues() As Boolean

        For Each prop As PropertyInfo In GetType(ACORDXMLSignonRq).GetProperties()

            If prop.Name = "XMLDoc" Then Continue For

            Select Case prop.GetType.ToString

                Case GetType(String).ToString

                    If Not String.IsNullOrEmpty(DataConvert.ToString(prop.GetValue(Me, Nothing), String.Empty)) Then
                        Return True
                    End If

                Case GetType(DateTime).ToString
                    If prop.GetValue(Me, Nothing) IsNot Nothing Then

                        Return True
                    End If


            End Select

        Next


    End Function

    ''' <summary>
    ''' Children are appended in a fixed order: SignonPswd, ClientDt, CustLangPref, ClientApp. Each
    ''' optional group appears only when at least one of its fields is non-empty.
    ''' </summary>
    Public Function ToACORDXML() As XmlElement

        Dim SignonRq As XmlElement = XMLDoc.CreateElement("SignonRq")

        ' For example, a password alone yields SignonPswd containing CustPswd and no CustId.
        If Not String.IsNullOrEmpty(CustomerLoginID) OrElse Not String.IsNullOrEmpty(CustomerSPName) OrElse Not String.IsNullOrEmpty(CustomerPassword) Then

            Dim SignonPswd As XmlElement = XMLDoc.CreateElement("SignonPswd")

            ' Once CustId is created, both CustomerLoginID and CustomerSPName are passed to the
            ' helper even if one of them is empty.
            If Not String.IsNullOrEmpty(CustomerLoginID) OrElse Not String.IsNullOrEmpty(CustomerSPName) Then
                Dim CustId As XmlElement = XMLDoc.CreateElement("CustId")
                XMLHelper.StringCreateSimpleElement(_XMLDoc, CustId, "CustLoginId", CustomerLoginID, False)
                XMLHelper.StringCreateSimpleElement(_XMLDoc, CustId, "SPName", CustomerSPName, False)
                SignonPswd.AppendChild(CustId)
            End If

            If Not String.IsNullOrEmpty(CustomerPassword) Then
                Dim CustPswd As XmlElement = XMLDoc.CreateElement("CustPswd")
                XMLHelper.StringCreateSimpleElement(_XMLDoc, CustPswd, "Pswd", CustomerPassword, False)
                XMLHelper.StringCreateSimpleElement(_XMLDoc, CustPswd, "EncryptionTypeCd", CustomerPasswordEncoding, False)
                SignonPswd.AppendChild(CustPswd)
            End If

            'set the parent element
            SignonRq.AppendChild(SignonPswd)

        End If

        ' Nothing converts to the Date default, DateTime.MinValue, which is the value ClearValues
        ' stores, so a cleared date is left out.
        If ClientDate <> Nothing Then
            ' Only the date is written; this format drops the time part.
            XMLHelper.StringCreateSimpleElement(_XMLDoc, SignonRq, "ClientDt", ClientDate.ToString("yyyy-MM-dd"), False)
        End If


        XMLHelper.StringCreateSimpleElement(_XMLDoc, SignonRq, "CustLangPref", LanguagePref, False)

        ' ClientApp appears when any of Org, Name or Version is set, and then all three values are
        ' passed on.
        If Not String.IsNullOrEmpty(Organization) OrElse Not String.IsNullOrEmpty(ClientAppName) OrElse Not String.IsNullOrEmpty(ClientAppVersion) Then

            Dim ClientApp As XmlElement = XMLDoc.CreateElement("ClientApp")
            XMLHelper.StringCreateSimpleElement(_XMLDoc, ClientApp, "Org", Organization, False)
            XMLHelper.StringCreateSimpleElement(_XMLDoc, ClientApp, "Name", ClientAppName, False)
            XMLHelper.StringCreateSimpleElement(_XMLDoc, ClientApp, "Version", ClientAppVersion, False)
            SignonRq.AppendChild(ClientApp)

        End If


        ' The element is returned unattached, so the caller must append it where the request
        ' belongs.
        Return SignonRq

    End Function

#End Region

End Class
