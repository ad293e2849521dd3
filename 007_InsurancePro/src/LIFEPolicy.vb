''' <summary>
''' A life policy that adds a list of persons to the base policy. Clone and Copy deep-copy the
''' insured and persons so the copy can be edited independently. CloneToNew also clears the persons'
''' record links so they save as new rows. GetChanges compares two life policies property by
''' property and then person by person by list position, while PersonNames gives a read-only,
''' numbered view of Persons.
''' </summary>
Public Class LIFEPolicy : Inherits InsPolicy

	Public Function Clone() As LIFEPolicy
		' MemberwiseClone shares every reference field, so Insured and Persons are replaced with
		' copies below; otherwise, edits to the copy's persons would change the original.
		Dim oNewPolicy As LIFEPolicy = DirectCast(MemberwiseClone(), LIFEPolicy)

		'Duplicate all varaibles as needed
		oNewPolicy.Insured = Me.Insured.Clone()

		oNewPolicy.Persons = New List(Of Person)
		For Each oPerson As Person In Me.Persons
			oNewPolicy.Persons.Add(oPerson.Clone)
		Next

		' The copy is not linked to the source's external policy ID.
		oNewPolicy.AgencyBuzzPolicyID = 0

		Return oNewPolicy
	End Function

	Public Function Copy() As LIFEPolicy
		Return Clone()
	End Function

	''' <summary>
	''' The base class produces the copy. Each person's IDs are then set to 0 and Policy is pointed
	''' at the new policy, so nothing refers back to the source's saved records. DirectCast requires
	''' the base copy to be a LIFEPolicy.
	''' </summary>
	Public Overrides Function CloneToNew() As InsPolicy
		Dim oNewPolicy As LIFEPolicy = DirectCast(MyBase.CloneToNew(), LIFEPolicy)

		For Each oPerson As Person In oNewPolicy.Persons
			With oPerson
				.RecordID = 0
				.Policy = oNewPolicy
				.PolicyLinkID = 0
			End With
		Next

		Return oNewPolicy
	End Function

	''' <summary>
	''' Returns the base-class differences followed by this class's own. A null input gives an empty
	''' list, and a policy of another concrete type throws InvalidOperationException.
	''' </summary>
	Public Overrides Function GetChanges(ByRef oPolicy As InsPolicy) As List(Of ListClasses.PropertyValueChange)
		If oPolicy Is Nothing Then Return New List(Of ListClasses.PropertyValueChange)

		If Me.GetType IsNot oPolicy.GetType Then
			Throw New InvalidOperationException(String.Format("Unable to obtain changes for this instance. The Policy passed is of a different type ({0}) when a type of {1} was expected.", oPolicy.GetType.Name, Me.GetType.Name))
		End If

		Dim oListOfChanges As List(Of ListClasses.PropertyValueChange) = MyBase.GetChanges(oPolicy)

		'------------------------------------------------------------------------------------
		'Check current instance against oPolicy to see what property values that are matching
		'------------------------------------------------------------------------------------
		Dim pInfoList As System.Reflection.PropertyInfo() = Me.GetType.GetProperties(System.Reflection.BindingFlags.DeclaredOnly Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Instance)
		' DeclaredOnly limits the scan to properties declared on LIFEPolicy, since
		' MyBase.GetChanges already compared the inherited ones.
		For Each pInfo As System.Reflection.PropertyInfo In pInfoList
			'Loop through all public properties

			Try
				Select Case pInfo.Name

					' Both lists are compared person by person below; comparing them here would
					' only compare list references.
					Case "Persons", "PersonNames"
						'Ignore these properties because they are handled below if changes were made
						Continue For

					Case Else
						If pInfo.GetGetMethod IsNot Nothing Then
							' Values are compared with late-bound <> on Object. A property whose
							' values cannot be compared that way raises, is logged, and is
							' skipped.
							If pInfo.GetValue(Me, Nothing) <> pInfo.GetValue(oPolicy, Nothing) Then
								'An item in the current instance does not match the respective one in oPolicy
								Dim oNewValueChange As New ListClasses.PropertyValueChange
								oNewValueChange.PropertyName = pInfo.Name
								oNewValueChange.OriginalValue = pInfo.GetValue(oPolicy, Nothing)
								oNewValueChange.CurrentValue = pInfo.GetValue(Me, Nothing)
								oListOfChanges.Add(oNewValueChange)
							End If
						End If

				End Select

			Catch ex As Exception
				Logging.Log(ex.ToString)
				Continue For
			End Try

		Next
		pInfoList = Nothing

		'------------------------------------------------------------------------------------
		'Check to see if new persons were added or if changes were made
		'------------------------------------------------------------------------------------
		Dim strGroupedChanges As String = "* Person changes -------------------------------------------"
		Dim oNewValueGroupedChanges As New ListClasses.PropertyValueChange
		oNewValueGroupedChanges.PropertyName = strGroupedChanges
		Dim oPropertyChanges As New List(Of ListClasses.PropertyValueChange)

		' Persons are matched by list position. With 3 current and 2 original persons, indices 0
		' and 1 are compared directly and index 2 is reported as added; with the counts reversed,
		' index 2 is reported as removed.
		For iCounter As Integer = 0 To Math.Max(Me.Persons.Count - 1, DirectCast(oPolicy, LIFEPolicy).Persons.Count - 1)

			If iCounter > Me.Persons.Count - 1 Then	'oPolicy Persons are greater than Current Policy Persons == Person Removed
				oListOfChanges.Add(oNewValueGroupedChanges)
				oNewValueGroupedChanges.PropertyName = "* Removed Person"
				oListOfChanges.Add(oNewValueGroupedChanges)
				oNewValueGroupedChanges.PropertyName = strGroupedChanges

				' A removed person is compared against a blank Person, so each of its former
				' values appears as a change.
				oListOfChanges.AddRange(New Person().GetChanges(DirectCast(oPolicy, LIFEPolicy).Persons(iCounter)))

			ElseIf iCounter > DirectCast(oPolicy, LIFEPolicy).Persons.Count - 1 Then	'Current Policy Persons are greater than oPolicy Persons == Person Added
				oListOfChanges.Add(oNewValueGroupedChanges)
				oNewValueGroupedChanges.PropertyName = "* Added Person"
				oListOfChanges.Add(oNewValueGroupedChanges)
				oNewValueGroupedChanges.PropertyName = strGroupedChanges

				' An added person is compared against a blank Person, listing all its values as
				' new.
				oListOfChanges.AddRange(Persons(iCounter).GetChanges(New Person()))

			Else	   'Compare each person to see if they are different
				oPropertyChanges.Clear()
				oPropertyChanges = Persons(iCounter).GetChanges(DirectCast(oPolicy, LIFEPolicy).Persons(iCounter))
				' A person header entry is added only when that person actually has changes.
				If oPropertyChanges.Count > 0 Then
					oListOfChanges.Add(oNewValueGroupedChanges)
					oListOfChanges.AddRange(oPropertyChanges)
				End If
			End If
		Next
		oPropertyChanges.Clear() : oPropertyChanges = Nothing

		Return oListOfChanges

	End Function

	Private m_lstPersons As New List(Of Person)
	Public Property Persons() As List(Of Person)
		<System.Diagnostics.DebuggerStepThrough()> _
		Get
			Return m_lstPersons
		End Get
		<System.Diagnostics.DebuggerStepThrough()> _
		Set(ByVal value As List(Of Person))
			m_lstPersons = value
		End Set
	End Property


	''' <summary>
	''' Rebuilt on each read, numbered from 1 in list order as number, first name and last name.
	''' Deleted persons keep their number so positions stay aligned with Persons. The setter ignores
	''' any value assigned.
	''' </summary>
	Public Property PersonNames() As Specialized.StringCollection
		<System.Diagnostics.DebuggerStepThrough()> _
		Get
			'Gets the insured and other persons info
			Dim ocolPersons As New Specialized.StringCollection
			Dim iCounter As Integer = 1
			For Each oPerson In Persons
				If oPerson.Deleted Then
					ocolPersons.Add(iCounter & ". (Deleted Person)")
				Else
					ocolPersons.Add(iCounter & ". " & oPerson.FirstName & " " & oPerson.LastName)
				End If
				iCounter = iCounter + 1
			Next
			Return ocolPersons
		End Get
		<System.Diagnostics.DebuggerStepThrough()> _
		Set(ByVal Value As Specialized.StringCollection)
			'Does nothing
		End Set
	End Property

End Class
