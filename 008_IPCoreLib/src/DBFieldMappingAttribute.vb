''' <summary>
''' BankAccount reads only Field. Table is empty and FieldType is Object unless passed in.
''' </summary>
<AttributeUsage(AttributeTargets.All)> _
Public Class DBFieldMappingAttribute
	Inherits Attribute

	Private _DBTable As String
	Private _DBField As String

	Private _FieldType As Type

	Public Overridable ReadOnly Property Table() As String
		Get
			Return _DBTable
		End Get
	End Property

	Public Overridable ReadOnly Property Field() As String
		Get
			Return _DBField
		End Get
	End Property

	Public Overridable ReadOnly Property FieldType() As Type
		Get
			Return _FieldType
		End Get
	End Property

	Public Sub New(ByVal strTable As String, ByVal strField As String)
		_DBTable = strTable
		_DBField = strField
		_FieldType = GetType(Object)
	End Sub

	Public Sub New(ByVal strField As String)
		_DBTable = String.Empty
		_DBField = strField
		_FieldType = GetType(Object)
	End Sub

	Public Sub New(ByVal tType As Type, ByVal strField As String)
		_DBTable = String.Empty
		_DBField = strField
		_FieldType = tType
	End Sub

End Class
