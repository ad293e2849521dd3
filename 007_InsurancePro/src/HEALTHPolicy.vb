Imports PRISATRO.Utilities
Imports PRISATRO.Utilities.Database
Imports System.Reflection

#Region "Policy: Health"
''' <summary>
''' Represents a Health (HEALTH) policy
''' </summary>
Public Class HEALTHPolicy : Inherits InsPolicy

	Public Sub New()
	End Sub

	''' <summary>
	''' Clone (Note: This methods does not inherit from MemberwiseClone)
	''' </summary>
	Public Shadows Function Clone() As HEALTHPolicy
		' MemberwiseClone copies every field, so reference-type fields still point at this
		' policy's objects until they are replaced below.
		Dim oPolicy As HEALTHPolicy = DirectCast(Me.MemberwiseClone(), HEALTHPolicy)

		'Copy (Note: The default MemberwiseClone does NOT copy object references, so we MUST clone them if necessary, with or without value assignment)
		oPolicy.Insured = Me.Insured.Clone()

		' A new list is required. Reusing the source list would let adding or removing persons
		' on the copy change the original.
		oPolicy.Persons = New List(Of Person)
		For Each iPerson As Person In Me.Persons
			oPolicy.Persons.Add(iPerson.Clone())
		Next

		'Set any IDs needed to 0 as a default, requires override 
		oPolicy.AgencyBuzzPolicyID = 0

		Return oPolicy
	End Function

	''' <summary>
	''' Creates a DEEP copy of the policy
	''' </summary>
	Public Shadows Function Copy() As HEALTHPolicy
		Return Clone()
	End Function

	''' <summary>
	''' Creates a copy of the policy that can be saved as a new record
	''' </summary>
	Public Overrides Function CloneToNew() As InsPolicy
		' Clone already deep-copies Insured and Persons, so the resets below touch only the
		' copies.
		Dim oPolicy As HEALTHPolicy = Me.Clone()

		'Reset the IDs so the copy is stored as a new record
		oPolicy.RecordID = 0
		oPolicy.InsuredLinkID = 0
		oPolicy.Insured.RecordID = 0
		oPolicy.Insured.PolicyLinkID = 0
		' The copied insured and persons are pointed at the copy, so they belong to the new
		' policy and not to the source one.
		oPolicy.Insured.Policy = oPolicy
		' Commissions and endorsements start empty on the new record instead of carrying over.
		oPolicy.Commissions = New Commissions()
		oPolicy.Endorsements = New Endorsements()

		For Each oPerson As Person In oPolicy.Persons
			oPerson.RecordID = 0
			oPerson.PolicyLinkID = 0
			oPerson.Policy = oPolicy
		Next

		Return oPolicy
	End Function

       Public Overrides Function GetChanges(ByRef oPolicy As InsPolicy) As List(Of ListClasses.PropertyValueChange)
           If oPolicy Is Nothing Then Return New List(Of ListClasses.PropertyValueChange)
           ' Only the exact same runtime type is accepted, so a subclass instance throws here.
           If Not Me.GetType Is oPolicy.GetType Then Throw New InvalidOperationException($"Unable to obtain changes for this instance. The Policy passed is of a different type ({oPolicy.GetType.Name}) when a type of {Me.GetType.Name} was expected.")

           'The base class will compare Basic Properties on Policy object. It is intentional (by design) that we don't want to check PersonNames. Persons have their own section below
           'Instead of turning all PersonNames to readonly everywhere, dev's will need to remember that later when updating this method
           Dim lstChanges As List(Of ListClasses.PropertyValueChange) = MyBase.GetChanges(oPolicy)

           'Get all of the Properties that are defined in this Object
           Dim oPropertyInfos() As PropertyInfo = Me.GetType.GetProperties(BindingFlags.DeclaredOnly Or BindingFlags.Instance Or BindingFlags.Public)

           For Each oPropertyInfo As PropertyInfo In oPropertyInfos
               Try
                   Select Case oPropertyInfo.Name
                       ' Persons are compared by position in the section below. PersonNames is
                       ' rebuilt from Persons and would only repeat those changes.
                       Case "Persons", "PersonNames" 'Do not continue evaluating anything in this set
                       Case Else
                           'Note: Must use a GET Method because SET Method could be private
                           'Note: Compare will compare the VALUE of the property, if it's reference type it will only compare THEIR VALUES (NOT REFERENCE) unless code is added to reflect as such
                           If Not oPropertyInfo.GetGetMethod Is Nothing Then
                               ' Values are compared late-bound with <>. If reading or comparing
                               ' one property fails, the error is logged and only that property
                               ' is skipped.
                               If oPropertyInfo.GetValue(Me, Nothing) <> oPropertyInfo.GetValue(oPolicy, Nothing) Then
                                   Dim oPropertyValueChange As New ListClasses.PropertyValueChange
                                   oPropertyValueChange.PropertyName = oPropertyInfo.Name
                                   oPropertyValueChange.OriginalValue = oPropertyInfo.GetValue(oPolicy, Nothing)
                                   oPropertyValueChange.CurrentValue = oPropertyInfo.GetValue(Me, Nothing)

                                   lstChanges.Add(oPropertyValueChange)
                               End If
                           End If
                   End Select
               Catch oEx As Exception
                   Logging.Log(oEx.ToString)
               End Try
           Next
           'Dereference
           oPropertyInfos = Nothing

           'Persons collection
           Dim sSectionHeader As String = "* Person changes -------------------------------------------"
           Dim oHeader As New ListClasses.PropertyValueChange
           oHeader.PropertyName = sSectionHeader

           'Get the one with the most persons to cycle through
           Dim lstPersonChanges As New List(Of ListClasses.PropertyValueChange)
           ' Persons are paired by index, not identity. Example: 3 current and 2 original persons
           ' give Max(2, 1) = 2, so indices 0 to 2 are checked and index 2 is reported as added.
           ' Removing a middle person reports every later person as changed, plus a removal at
           ' the end. With both lists empty the bound is -1 and the loop does not run.
           Dim iColCount As Integer = Math.Max(Me.Persons.Count - 1, DirectCast(oPolicy, HEALTHPolicy).Persons.Count - 1)
           For iCol As Integer = 0 To iColCount
               'Test if I have this person
               If iCol > Me.Persons.Count - 1 Then
                   'Person in the other policy was deleted
                   lstChanges.Add(oHeader) 'Add the header to let user know which section the changes belong to
                   'Add one change to identify a deletion as a whole
                   oHeader.PropertyName = "* Removed Person"
                   ' The detail below compares an empty Person with the removed one, so every
                   ' field it held shows up as a change.
                   lstChanges.Add(oHeader)
                   oHeader.PropertyName = sSectionHeader
                   'Continue to list every property that has changed to give user a detailed list of changes
                   lstChanges.AddRange(New Person().GetChanges(DirectCast(oPolicy, HEALTHPolicy).Persons(iCol)))

               ElseIf iCol > DirectCast(oPolicy, HEALTHPolicy).Persons.Count - 1 Then
                   'Person added
                   lstChanges.Add(oHeader)
                   oHeader.PropertyName = "* Added Person"
                   lstChanges.Add(oHeader)
                   oHeader.PropertyName = sSectionHeader
                   'Continue to list every property that has changed to give user a detailed list of changes
                   lstChanges.AddRange(Me.Persons(iCol).GetChanges(New Person()))

               Else
                   'Get the changes
                   lstPersonChanges.Clear()
                   lstPersonChanges = Me.Persons(iCol).GetChanges(DirectCast(oPolicy, HEALTHPolicy).Persons(iCol))

                   'Add, only if there are any changes
                   If lstPersonChanges.Count > 0 Then
                       ' The header is added only when this person has at least one change.
                       lstChanges.Add(oHeader)
                       lstChanges.AddRange(lstPersonChanges)
                   End If
               End If
           Next
           lstPersonChanges.Clear()
           lstPersonChanges = Nothing

           Return lstChanges
       End Function
#Region "Persons"
       Private m_lstPersons As New List(Of Person)
	Public Property Persons As List(Of Person)
		<DebuggerStepThrough()> Get
			Return m_lstPersons
		End Get
		<DebuggerStepThrough()> Set(value As List(Of Person))
			m_lstPersons = value
		End Set
	End Property

	''' <summary>
	''' Returns the names of the persons to insure
	''' </summary>
	Public Overloads Property PersonNames As Specialized.StringCollection
		<DebuggerStepThrough()> Get
			' The list is rebuilt on every read, numbered from 1 in list order. A deleted
			' person keeps its number, e.g. "2. (Deleted Person)". The setter stores nothing,
			' so the names always come from Persons.
			Dim oCollection As New Specialized.StringCollection
			Dim iPerson As Integer = 1
			For Each oPerson In Me.Persons
				If oPerson.Deleted Then
					oCollection.Add(iPerson & ". (Deleted Person)")
				Else
					oCollection.Add(CStr(iPerson) & ". " & oPerson.FirstName & " " & oPerson.LastName)
				End If
				iPerson += 1
			Next
			Return oCollection
		End Get
		<DebuggerStepThrough()> Set(value As Specialized.StringCollection)
		End Set
	End Property
#End Region
End Class
#End Region
