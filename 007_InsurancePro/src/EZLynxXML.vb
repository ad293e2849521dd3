''' <summary>
''' ACORD XML builder for the upload bridge. It fills fixed sign-on values and leaves the customer
''' login for the caller to set. It also overrides the base hooks for location elements, the medical
''' payment coverage code and the home line-of-business element name.
''' </summary>
Public Class EZLynxXML
    Inherits ACORDXML


    Public Enum AddressType
        BillingAddress
        InsuredsAddress
        LegalAddr
        MailingAddress
        PhysicalRisk
        PreviousAddress
        StreetAddress
        GarageAddress
    End Enum

    Public Sub New(ByVal ph As PolicyHolder)
        MyBase.New(ph)
        ' The base constructor may already have created the document and sign-on block, so each is
        ' created here only if it is still Nothing.
        If _XMLDoc Is Nothing Then
            _XMLDoc = New System.Xml.XmlDocument
        End If
        If SignOn Is Nothing Then
            SignOn = New ACORDXMLSignonRq(_XMLDoc)
        End If
        SignOn.CustomerLoginID = String.Empty 'This is set per application during processing.

        SignOn.CustomerSPName = "insuranceproonline.com"
        SignOn.CustomerPassword = "PASSWORD"
        SignOn.CustomerPasswordEncoding = "NONE"
        SignOn.ClientAppName = "InsurancePro"
        SignOn.Organization = "PRISATRO"
        SignOn.ClientAppVersion = My.Application.Info.Version.ToString
        SignOn.ClientDate = LocalTime().Date
        IDBase = 1
    End Sub

    Protected Overrides Function CreateLocation(ByVal xmldoc As System.Xml.XmlDocument, ByVal id As String, ByVal AddressType As String, ByVal Address() As String, ByVal City As String, ByVal County As String, ByVal State As String, ByVal Zip As String) As System.Xml.XmlElement
        Dim el As System.Xml.XmlElement
        el = xmldoc.CreateElement("Location")
        'Location - When the GarageAddress is passed is this is HomeOwners, GarageState is passed as County
        If AddressType.ToUpper = "GARAGINGADDRESS" Then
            AddressType = "GarageAddress"
        End If
        el.AppendChild(CreateAddr(xmldoc, CType([Enum].Parse(GetType(ACORD.Addr.AddressTypes), AddressType, True), ACORD.Addr.AddressTypes), Address, City, County, State, Zip))

        ' The id attribute is written only when an id is supplied.
        If Not String.IsNullOrEmpty(id) Then
            el.SetAttribute("id", id)
        End If
        Return el
    End Function
    Protected Overrides Function GetMedicalPaymentLimitCode() As Coverage.CoverageCode
        Return Coverage.CoverageCode.MED
    End Function

    Protected Overrides Function GetHomeLineBusinessElementName() As String
        Return "PersHomeLineBusiness"
    End Function

End Class
