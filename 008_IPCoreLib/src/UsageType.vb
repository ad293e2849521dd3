' Two usage kinds, with XML root and type names fixed by the attributes.
Imports System.Xml.Serialization

<XmlRoot("UsageType")> _
<XmlType("PropertyPolicy:UsageType", Namespace:="http://www.policydata.example/data", AnonymousType:=False)> _
Public Enum UsageType
    Primary
    Secondary
End Enum
