''' <summary>
''' A set of values the data service hands out to prefill an ACORD form: one vehicle, driver or
''' the like. Each tag is "TagName,value", e.g. "Vehicle_ModelYear,2015".
''' </summary>
<Serializable()>
<Xml.Serialization.XmlType("wsPrefillObject")>
Public Class wsPrefillObject
    Public Property ID As String = String.Empty
    Public Property Name As String = String.Empty
    Public Property Acordtaglist As List(Of String) = New List(Of String)

    Public Overrides Function ToString() As String
        Return Name
    End Function
End Class
