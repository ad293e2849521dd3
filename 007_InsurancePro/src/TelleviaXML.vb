''' <summary>
''' ACORD request document for a policy holder, with its sign-on block filled with fixed client
''' credentials, the application name and version, and the date part of LocalTime, and with IDBase
''' set to 1. The document and sign-on object are created only if the base constructor left them
''' unset.
''' </summary>
Public Class TelleviaXml : Inherits ACORDXML

    Public Sub New(ByVal ph As PolicyHolder)
        MyBase.New(ph)

        If _XMLDoc Is Nothing Then _XMLDoc = New Xml.XmlDocument
        If SignOn Is Nothing Then SignOn = New ACORDXMLSignonRq(_XMLDoc)
        SignOn.CustomerLoginID = String.Empty
        SignOn.CustomerSPName = "InsurancePro"
        SignOn.CustomerPassword = "PASSWORD"
        SignOn.CustomerPasswordEncoding = "NONE"
        SignOn.ClientAppName = "InsurancePro"
        SignOn.Organization = "PRISATRO"
        SignOn.ClientAppVersion = My.Application.Info.Version.ToString
        SignOn.ClientDate = LocalTime().Date
        IDBase = 1

    End Sub

End Class
