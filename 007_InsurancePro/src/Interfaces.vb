Namespace Setup
    ''' <summary>
    ''' A settings group shown in the configuration screen and saved for a login and office
    ''' location.
    ''' </summary>
    Public Interface iIPConfiguration
        Sub Save(ByVal LoginID As Integer, ByVal LocationID As Integer)
    End Interface
End Namespace

''' <summary>
''' An object that writes itself as an ACORD XML element of the given document.
''' </summary>
Public Interface iACORDXMLEntity
    Function ToACORDXML(ByVal xmldoc As Xml.XmlDocument) As Xml.XmlElement
End Interface

''' <summary>
''' Where bridged data comes from; the description is the name shown in the lists.
''' </summary>
Public Enum eBridgeSource
    <ComponentModel.Description("VelsaRio")> VelsaRio = 0
    <ComponentModel.Description("AccuAuto")> AccuAuto = 1
    <ComponentModel.Description("FSC Rater")> FSC = 2
    <ComponentModel.Description("ACORD XML")> ACCORDXml = 3
End Enum
