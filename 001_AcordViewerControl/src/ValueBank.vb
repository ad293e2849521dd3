Imports System.Xml
Imports System.Web

''' <summary>
''' Keys of _DataDictionary are dotted element paths under xforms:instance, such as Page1.Name.
''' _BindingDictionary maps field names to those paths, and many fields may share one path.
''' </summary>
Public Class ValueBank
	'Holds the subset of XFDL data values used by the viewer. Simple name=value pairs. name and value are both strings.
	Protected Friend _DataDictionary As New Dictionary(Of String, String)

	'Holds the subset of XFDL binding (id, reference) values used by the viewer. Simple name=value pairs. name and value are both strings.
	Protected Friend _BindingDictionary As New Dictionary(Of String, String)

#Region "		Data"
	''' <summary>
	''' Loads the data values from xml
	''' </summary>
	Public Sub Load(ByVal node As XmlDocument)
		LoadDataValues(node)
		LoadBindings(node)
	End Sub

	Public Sub Save(ByVal doc As XmlDocument)
		' Only the first xforms:instance element is written, matched by its literal prefixed name.
		' A document without one fails on the next line.
		Dim instance As Xml.XmlNode = doc.GetElementsByTagName("xforms:instance")(0)
		For Each page As Xml.XmlNode In instance.ChildNodes
			SetPageDataNodeValues(page, String.Empty)
		Next
	End Sub

	''' <summary>
	''' Must build the same dotted keys as ReadPageDataNodes. Every leaf path must exist in
	''' _DataDictionary or the lookup throws KeyNotFoundException. Elements sharing a path all
	''' receive the one stored value.
	''' </summary>
	Private Sub SetPageDataNodeValues(ByVal dn As XmlNode, ByVal path As String)

		If dn.HasChildNodes Then
			If dn.ChildNodes.Count = 1 AndAlso dn.ChildNodes(0).NodeType = XmlNodeType.Text Then
				dn.InnerText = GetAndTranslateDataValue(path & dn.Name)
			Else
				For Each n As XmlNode In dn.ChildNodes
					SetPageDataNodeValues(n, path & dn.Name & ".")

				Next
			End If
		Else
			dn.InnerText = GetAndTranslateDataValue(path & dn.Name)
		End If
	End Sub

	Private Function GetAndTranslateDataValue(ByVal key As String) As String
		Dim val As String = _DataDictionary(key)

		'The viewer stores values internally with the xml special characters (<,>,&,", and ') unencoded, 
		'since we will use them for display. They need to be converted back to the "&xx;" format prior
		'to writing back out as XFDL.
		Return HttpUtility.HtmlEncode(If(String.IsNullOrEmpty(val), Nothing, val))

	End Function

	Public Function ValueExists(ByVal key As String) As Boolean
		Return _DataDictionary.ContainsKey(key)
	End Function

	''' <summary>
	''' Returns the entire raw dictionary of data for direct access. This should be used carefully and for reporting purposes only, not to set any values directly.
	''' </summary>
	Public Function GetRawDataKeyValuePairs() As Dictionary(Of String, String)
		Return _DataDictionary
	End Function
#End Region

#Region "		Bindings"
	Public Function BindingExists(ByVal fieldName As String) As Boolean
		Return _BindingDictionary.ContainsKey(fieldName)
	End Function

	Public Function GetAllFieldNamesBoundToSameValue(ByVal fieldname As String) As List(Of String)
		Dim retval As New List(Of String)
		' Returns every field sharing this field's data reference, the field itself included. An
		' unknown field gives an empty list.
		If _BindingDictionary.ContainsKey(fieldname) Then
			Dim dataReference As String = _BindingDictionary(fieldname)
			Dim q = From p As KeyValuePair(Of String, String) In _BindingDictionary Where p.Value = dataReference
			For Each kvp As KeyValuePair(Of String, String) In q
				retval.Add(kvp.Key)

			Next
		End If
		Return retval
	End Function

	Public Function GetValue(ByVal fieldName As String) As String
		Dim value As String = _DataDictionary(GetDataKeyNameFromBindings(fieldName))
		Return value
	End Function

	''' <summary>
	''' The field must be bound. A reference with no loaded data value is added as a new key, which
	''' Save never writes.
	''' </summary>
	Public Sub SetValue(ByVal fieldName As String, ByVal value As String)
		_DataDictionary(GetDataKeyNameFromBindings(fieldName)) = value

	End Sub

	Private Function GetDataKeyNameFromBindings(ByVal fieldName As String) As String
		Return _BindingDictionary(fieldName)
	End Function

	Public Function GetFriendlyFieldValue(ByVal friendlyFieldName As String) As String


		Dim value As String = _DataDictionary(GetDataKeyNameFromFriendlyBinding(friendlyFieldName))

		Return value
	End Function

	Private Function GetDataKeyNameFromFriendlyBinding(ByVal friendlyFieldName As String) As String
		' This is a case-insensitive substring match, so Name can hit FirstName, and the first
		' entry enumerated wins. With no match s.Value is Nothing and the caller's lookup throws
		' ArgumentNullException.
		Dim s = (From p As KeyValuePair(Of String, String) In _BindingDictionary
				  Where p.Key.ToUpper.Contains(friendlyFieldName.ToUpper)).FirstOrDefault
		Return s.Value
	End Function

	Public Sub SetFriendlyFieldValue(ByVal friendlyFieldName As String, ByVal value As String)
		_DataDictionary(GetDataKeyNameFromFriendlyBinding(friendlyFieldName)) = value
	End Sub

	Private Sub LoadDataValues(ByVal xmldoc As XmlDocument)

		Dim instance As Xml.XmlNode = xmldoc.GetElementsByTagName("xforms:instance")(0)

		For Each page As Xml.XmlNode In instance.ChildNodes
			ReadPageDataNodes(page, String.Empty)
		Next
	End Sub

	Private Sub ReadPageDataNodes(ByVal pageDataNodes As XmlNode, ByVal path As String)


		If pageDataNodes.HasChildNodes Then


			For Each dn As XmlNode In pageDataNodes.ChildNodes
				If dn.NodeType = XmlNodeType.Text Then
					' On repeated paths the first value read is kept.
					If Not _DataDictionary.ContainsKey(path & pageDataNodes.Name) Then

						'charecter escaped data from the xml. Data values from the xml file come as &xyz; values. The internal data stored is raw data values.
						_DataDictionary.Add(path & pageDataNodes.Name, HttpUtility.HtmlDecode(dn.InnerText))

					End If
				Else
					ReadPageDataNodes(dn, path & pageDataNodes.Name & ".")
				End If
			Next

		Else
			If Not _DataDictionary.ContainsKey(path & pageDataNodes.Name) Then

				'charecter escaped data from the xml. Data values from the xml file come as &xyz; values. The internal data stored is raw data values.
				_DataDictionary.Add(path & pageDataNodes.Name, HttpUtility.HtmlDecode(pageDataNodes.InnerText))

			End If
		End If

	End Sub

	Private Sub LoadBindings(ByVal xmldoc As XmlDocument)
		Dim nl As XmlNodeList = xmldoc.GetElementsByTagName("bindings")
		' Bindings load only when exactly one bindings element exists. Otherwise every binding
		' lookup throws.
		If nl.Count = 1 Then
			For Each bindingNode As XmlNode In nl(0).ChildNodes
				Dim bindingText As String = String.Empty
				Dim bindingName As String = String.Empty
				For Each item As XmlNode In bindingNode.ChildNodes
					If item.Name.ToUpper = "REF" Then bindingText = ParseBindingRefInnerText(item.InnerText)
					If item.Name.ToUpper = "BOUNDOPTION" Then bindingName = item.InnerText


					' Checked after each child, so ref and boundoption may come in either order.
					' Remaining children are skipped once both are seen, and the first binding for
					' a name wins.
					If Not String.IsNullOrEmpty(bindingText) AndAlso Not String.IsNullOrEmpty(bindingName) Then
						If Not _BindingDictionary.ContainsKey(bindingName) Then
							_BindingDictionary.Add(bindingName, bindingText)
						End If

						Exit For
					End If
				Next
			Next
		End If
	End Sub

	'Parses the XFDL binding format to the format used by the PDF and the viewers UI. 
	'Input text comes in as a form of :custom:producer:customVariableA
	'We will convert the ":custom:" to "." and strip off the :producer: tag as well. Output should look like customVariableA.
	'The first portion is all that matters. producer tag doesn't matter as Page prefix is all that matters when locating the data
	'for data validation purposes. 
	'Below parses any string of custom:whatever:whatever to {Custom}.{whatever}.{whatever}
	Private Function ParseBindingRefInnerText(ByVal text As String) As String
		' Regex.Split keeps the captured group, so [custom:Page1][custom:Name] splits into "",
		' Page1, "", Name, "" and becomes Page1.Name.
		Dim strArray As String() = System.Text.RegularExpressions.Regex.Split(text, "\[custom\:([^\]]+)\]")
		Dim sb As New System.Text.StringBuilder
		For Each st As String In strArray
			'split returns non-matches too but those will just be zero length strings and we don't want them.
			If st.Length > 0 Then

				sb.Append(st & ".")
			End If

		Next
		' Throws ArgumentOutOfRangeException when no piece was non-empty, as for empty ref text.
		Return sb.ToString.Substring(0, sb.Length - 1) 'cut off last period

	End Function

	''' <summary>
	''' Return the (normally) 7 character XFDL page name from the full binding used in the customdata and the PDF.
	''' </summary>
	Public Function GetPageTextFromBindingFieldName(ByVal bindingFieldName As String) As String
		' Example: Page1.Name gives Page1.
		Dim strArray As String() = bindingFieldName.Split(CChar("."))
		If strArray.Count > 0 Then
			Return strArray(0)
		Else
			' If bindings are somehow invalid, can't find page          
			Return String.Empty
		End If
	End Function

	''' <summary>
	''' Given the full binding field name used internally and the PDF, returns the field before the last one in the list
	''' </summary>
	Public Function GetFieldNameFromBindingFieldName(ByVal bindingFieldName As String) As String
		' Example: Page1.Group.Name gives Group. A name without dots is returned whole.
		Dim strArray As String() = bindingFieldName.Split(CChar("."))
		If strArray.Count > 1 Then
			Return strArray(strArray.Count - 2)
		ElseIf strArray.Count = 1 Then
			Return strArray(0)
		Else
			'If bindings are invalid, can't find page
			Return String.Empty
		End If
	End Function
#End Region


End Class
