' Builds a FormID from a form-identification XML node, filling serial number, version and title
' from child elements matched case-insensitively; other children are ignored.
Imports System.Xml

Public MustInherit Class XFDL

	Public Shared Function LoadFormID(ByVal formIdNode As XmlNode) As FormID
		Debug.Print("Loading FormID..")
		Dim retval As New FormID

		For Each node As XmlNode In formIdNode
			Select Case node.Name.ToUpper
				Case "SERIALNUMBER"
					' Guid and Version constructors throw on malformed text, which aborts the
					' whole load.
					retval.SerialNumber = New Guid(node.InnerXml.Trim)
				Case "VERSION"
					retval.Version = New Version(node.InnerXml.Trim)
				Case "TITLE"
					retval.Title = node.InnerXml.Trim
			End Select

		Next

		Return retval
	End Function

End Class
