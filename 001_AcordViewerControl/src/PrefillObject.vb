' Holds an ID, a name and a string-to-string dictionary, with plain read-write properties and no
' validation.
Imports System.Web
Imports System.Web.HttpApplication
Imports PdfSharp.Drawing
Public Class PrefillObject
	Private _id, _Name As String
	''' <summary>
	''' Starts as Nothing because the class never creates it, so callers must assign a dictionary
	''' before adding entries.
	''' </summary>
	Public AcordTags As Dictionary(Of String, String)
	Property ID() As String
		Get
			Return _id
		End Get
		Set(value As String)
			_id = value
		End Set
	End Property
	Property Name() As String
		Get
			Return _Name
		End Get
		Set(value As String)
			_Name = value
		End Set
	End Property
End Class
