' Lets a generic Dictionary be written to and read from XML by XmlSerializer, which cannot handle
' a plain Dictionary. Each entry becomes an item element holding a key element and a value
' element, each filled by a serializer for the key or value type. ReadXml expects exactly that
' layout back.
Imports System.Collections.Generic
Imports System.Xml
Imports System.Xml.Serialization

' Generic Dictionary class with serialization interface implemented
<XmlRoot("dictionary")> _
Public Class SerializableDictionary(Of TKey, TValue)
	Inherits Dictionary(Of TKey, TValue)
	Implements IXmlSerializable

	#Region "IXmlSerializable Members"

	Public Function GetSchema() As System.Xml.Schema.XmlSchema Implements System.Xml.Serialization.IXmlSerializable.GetSchema
		Return Nothing
	End Function

	Public Sub ReadXml(ByVal reader As System.Xml.XmlReader) Implements System.Xml.Serialization.IXmlSerializable.ReadXml
		Dim keySerializer As New XmlSerializer(GetType(TKey))
		Dim valueSerializer As New XmlSerializer(GetType(TValue))

		' The flag must be taken before Read, which moves past the start tag; an empty root
		' element has no end tag to consume, so reading stops there.
		Dim wasEmpty As Boolean = reader.IsEmptyElement
		reader.Read()

		If wasEmpty Then
			Return
		End If

		While reader.NodeType <> XmlNodeType.EndElement
			reader.ReadStartElement("item")

			reader.ReadStartElement("key")
			Dim key As TKey = DirectCast(keySerializer.Deserialize(reader), TKey)
			reader.ReadEndElement()

			reader.ReadStartElement("value")
			Dim value As TValue = DirectCast(valueSerializer.Deserialize(reader), TValue)
			reader.ReadEndElement()

			' Add throws on a duplicate key, and entries are added to whatever the dictionary
			' already holds.
			Me.Add(key, value)

			reader.ReadEndElement()
			' Skips whitespace between items so the loop test sees the next item or the root's
			' closing tag.
			reader.MoveToContent()
		End While
		reader.ReadEndElement()
	End Sub

	''' <summary>
	''' Writes only the items; XmlSerializer itself writes the enclosing root element.
	''' </summary>
	Public Sub WriteXml(ByVal writer As System.Xml.XmlWriter) Implements System.Xml.Serialization.IXmlSerializable.WriteXml
		Dim keySerializer As New XmlSerializer(GetType(TKey))
		Dim valueSerializer As New XmlSerializer(GetType(TValue))

		For Each key As TKey In Keys
			writer.WriteStartElement("item")

			writer.WriteStartElement("key")
			keySerializer.Serialize(writer, key)
			writer.WriteEndElement()

			writer.WriteStartElement("value")
			Dim value As TValue = Item(key)
			valueSerializer.Serialize(writer, value)
			writer.WriteEndElement()

			writer.WriteEndElement()
		Next
	End Sub

	#End Region

	#Region "Public methods"

	#End Region

End Class
