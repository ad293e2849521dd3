' Holds the incoming login-status fields and fills them by reflection from the single row of a
' DataTable. Each property with a DBFieldMapping attribute reads the column named in that
' attribute and converts it according to the property's type. Only this class's properties are
' read, so fields added in a derived class keep their own defaults.
Imports System.Reflection

Public Class LoginStatusIncomingParms
	<DBFieldMappingAttribute("ID")> _
	Public Property ID As Integer

	<DBFieldMappingAttribute("AgencyID")> _
	Public Property AgencyID As String

	<DBFieldMappingAttribute("UniqueID")> _
	Public Property UniqueID As Guid

	<DBFieldMappingAttribute("ComputerName")> _
	Public Property ComputerName As String

	<DBFieldMappingAttribute("OSLogin")> _
	Public Property OSLogin As String

	<DBFieldMappingAttribute("IPLogin")> _
	Public Property IPLogin As String

	<DBFieldMappingAttribute("IPLoginLocationID")> _
	Public Property IPLoginLocationID As Integer

	<DBFieldMappingAttribute("Active")> _
	Public Property Active As Boolean

	Public Sub New(dt As DataTable)
		Dim dr As DataRow = Nothing
		' Zero rows or more than one row both throw, so callers must send exactly one row.
		If dt.Rows.Count <> 1 Then
			Throw New Exception("Must provide data to the constructor")
		Else
			dr = dt.Rows(0)
		End If
		Dim prop As PropertyInfo
		For Each prop In GetType(LoginStatusIncomingParms).GetProperties
			Dim attrs() As DBFieldMappingAttribute = CType(prop.GetCustomAttributes(GetType(DBFieldMappingAttribute), False), DBFieldMappingAttribute())
			If attrs.Count > 0 Then
				' Dispatch compares upper-cased full type names, for example "SYSTEM.INT32"; every
				' mapped column must exist, or the row indexer throws.
				Select Case prop.PropertyType.ToString.ToUpper
					Case GetType(String).ToString.ToUpper
						prop.SetValue(Me, DataConvert.ToString(dr(attrs(0).Field), String.Empty), Nothing)
					Case GetType(Integer).ToString.ToUpper, GetType(Int32).ToString.ToUpper
						prop.SetValue(Me, DataConvert.ToInt32(dr(attrs(0).Field), 0), Nothing)
					Case GetType(Double).ToString.ToUpper
						prop.SetValue(Me, DataConvert.ToDouble(dr(attrs(0).Field), 0.0), Nothing)
					Case GetType(Date).ToString.ToUpper, GetType(DateTime).ToString.ToUpper
						prop.SetValue(Me, DataConvert.ToDateTime(dr(attrs(0).Field), New DateTime(1900, 1, 1)), Nothing)
					Case GetType(Boolean).ToString.ToUpper
						' Active falls back to True, while any other Boolean falls back to False.
						If prop.Name.ToUpper = "ACTIVE" Then
							prop.SetValue(Me, DataConvert.ToBoolean(dr(attrs(0).Field), True), Nothing)
						Else
							prop.SetValue(Me, DataConvert.ToBoolean(dr(attrs(0).Field), False), Nothing)
						End If
					Case Else
						' Other types, such as the Guid UniqueID, take the raw column value, which
						' must already match the property type or SetValue throws.
						prop.SetValue(Me, dr(attrs(0).Field), Nothing)
				End Select
			End If
		Next
	End Sub
End Class
