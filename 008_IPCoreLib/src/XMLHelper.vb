' Adds optional text child elements to an XmlDocument tree. Each append helper builds its node
' through CreateSimpleElement and appends it to the parent only when the value is meaningful, or
' appends an empty element when the caller forces it.
Imports System.Xml

Public MustInherit Class XMLHelper
    Public Shared Function CreateSimpleElement(
        ByVal xmldoc As XmlDocument,
        ByVal Name As String,
        ByVal InnerText As String) As XmlElement
        Dim ret As XmlElement = xmldoc.CreateElement(Name)
        ret.InnerText = InnerText
        Return ret
    End Function

    Public Shared Sub StringCreateSimpleElement(
        ByVal xmldoc As XmlDocument,
        ByRef ParentElement As XmlElement,
        ByVal Name As String,
        ByVal InnerText As String,
        Optional ByVal bAlwaysAppend As Boolean = False)
        ' Null or empty text adds nothing unless bAlwaysAppend is set, and then an empty element
        ' is added.
        If Not String.IsNullOrEmpty(InnerText) Then
            ParentElement.AppendChild(CreateSimpleElement(xmldoc, Name, InnerText))
        Else
            If bAlwaysAppend Then
                ParentElement.AppendChild(CreateSimpleElement(xmldoc, Name, String.Empty))
            End If
        End If
    End Sub

    Public Shared Sub IntegerCreateSimpleElement(
        ByVal xmldoc As XmlDocument,
        ByRef ParentElement As XmlElement,
        ByVal Name As String,
        ByVal InnerValue As Integer,
        Optional ByVal bAlwaysAppend As Boolean = False)
        ' InvalidNum marks an unset integer. Any other value is converted implicitly to its string
        ' form to become the element's InnerText.
        If Not InnerValue = PRISATRO.Utilities.PRISATROConstants.InvalidNum Then
            ParentElement.AppendChild(CreateSimpleElement(xmldoc, Name, InnerValue))
        Else
            If bAlwaysAppend Then
                ParentElement.AppendChild(CreateSimpleElement(xmldoc, Name, String.Empty))
            End If
        End If
    End Sub

End Class
