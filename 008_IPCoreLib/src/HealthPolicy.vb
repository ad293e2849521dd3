Imports PRISATRO.Utilities
Imports PRISATRO.Utilities.Database
Imports System.Xml.Serialization

<Serializable()> _
<XmlTypeAttribute(AnonymousType:=False, [Namespace]:="http://www.policydata.example/data", TypeName:="HEALTHPolicy")> _
<XmlRootAttribute(ElementName:="HEALTHPolicy")> _
Public Class HEALTHPolicy
    Inherits InsPolicy
    ''' <summary>
    ''' Keeps a list of the people on the policy
    ''' </summary>
    Private m_lstPersons As New List(Of Person)

    ''' <summary>
    ''' MemberwiseClone shares every reference field, so Insured and each Person are cloned to keep
    ''' edits on the copy away from the source. This throws if Insured or Persons is Nothing.
    ''' </summary>
    Public Function Clone() As HEALTHPolicy
        Dim oClone As HEALTHPolicy = MyBase.MemberwiseClone

        oClone.Insured = Insured.Clone

        oClone.Persons = New List(Of Person)
        For Each Person As Person In Persons
            oClone.Persons.Add(Person.Clone)
        Next

        Return oClone
    End Function

    Function Copy() As HEALTHPolicy
        Return Clone()
    End Function

    ''' <summary>
    ''' Returns an empty list when there is nothing to compare against. Throws unless both objects
    ''' have exactly the same runtime type.
    ''' </summary>
    Public Overrides Function GetChanges(ByRef oPolicy As InsPolicy) As System.Collections.Generic.List(Of PropertyValueChange)
        Dim lst As List(Of PropertyValueChange)

        'Check to see if the policy is nothing -> first time population
        If oPolicy Is Nothing Then Return New List(Of PropertyValueChange)

        'Confirm that we're comparing the same type of policy (shouldn't happen, but just in case)
        If Not Me.GetType Is oPolicy.GetType Then
            Throw New InvalidOperationException(String.Format("Unable to obtain changes for this instance. The Policy passed is of a different type ({0}) when a type of {1} was expected.", oPolicy.GetType.Name, Me.GetType.Name))
        End If

        'First get the changes from the base object
        lst = MyBase.GetChanges(oPolicy)

        'Determine the changes in this particular object
        Dim aProperties() As System.Reflection.PropertyInfo = Me.GetType().GetProperties(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.DeclaredOnly)
        ' Only public instance properties declared in HEALTHPolicy are visited, and inherited ones
        ' come from MyBase.GetChanges. With Persons and PersonNames skipped, this loop only
        ' reports properties added to this class.
        For Each oProp As System.Reflection.PropertyInfo In aProperties
            Select Case oProp.Name
                Case "Persons", "PersonNames" 'Deal with these later
                Case Else
                    If oProp.GetGetMethod IsNot Nothing Then
                        If oProp.GetValue(Me, Nothing) <> oProp.GetValue(oPolicy, Nothing) Then
                            Dim oChange As PropertyValueChange
                            oChange.PropertyName = oProp.Name
                            oChange.OriginalValue = oProp.GetValue(oPolicy, Nothing)
                            oChange.CurrentValue = oProp.GetValue(Me, Nothing)
                            lst.Add(oChange)
                        End If
                    End If
            End Select
        Next 'oProp
        aProperties = Nothing

        'Now get the changes from child objects (ie. persons, if any)
        Dim sDivider As String = "* Person changes -------------------------------------------"
        Dim oDivider As PropertyValueChange
        oDivider.PropertyName = sDivider
        Dim lstChild As New List(Of PropertyValueChange)
        ' Persons are matched by list position. With 3 current and 2 original persons, iMax is 2
        ' and index 2 is reported as added. Removing the first person shows up as edits at every
        ' later index plus one removal at the end.
        Dim iMax As Integer = Math.Max(Me.Persons.Count - 1, DirectCast(oPolicy, HEALTHPolicy).Persons.Count - 1)
        For i As Integer = 0 To iMax
            If i > Persons.Count - 1 Then
                'This person must have been removed
                lst.Add(oDivider)
                ' PropertyValueChange is copied when added, so the divider can be relabelled and
                ' restored without altering entries already in the list.
                oDivider.PropertyName = "* Removed Person"
                lst.Add(oDivider)
                oDivider.PropertyName = sDivider
                ' Diffing a blank Person against the removed one lists every field the removed
                ' person had. The added case below swaps the arguments.
                lst.AddRange(New Person().GetChanges(DirectCast(oPolicy, HEALTHPolicy).Persons(i)))
            ElseIf i > DirectCast(oPolicy, HEALTHPolicy).Persons.Count - 1 Then
                'This person must have been added
                lst.Add(oDivider)
                oDivider.PropertyName = "* Added Person"
                lst.Add(oDivider)
                oDivider.PropertyName = sDivider
                lst.AddRange(Persons(i).GetChanges(New Person))
            Else
                lstChild.Clear()
                lstChild = Persons(i).GetChanges(DirectCast(oPolicy, HEALTHPolicy).Persons(i))
                ' The divider is written only when this index has changes, unlike the added and
                ' removed cases.
                If lstChild.Count > 0 Then
                    ' Changes detected!
                    lst.Add(oDivider)
                    lst.AddRange(lstChild)
                End If
            End If
        Next
        lstChild.Clear()
        lstChild = Nothing

        Return lst
    End Function

#Region "Properties"
    ''' <summary>
    ''' Return, or set, a list of persons that are on the policy.
    ''' </summary>
    Public Property Persons() As List(Of Person)
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return m_lstPersons
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
       Set(ByVal Value As List(Of Person))
            m_lstPersons = Value
        End Set
    End Property

    ''' <summary>
    ''' Return a list of Person names that are on the policy.
    ''' </summary>
    Public Property PersonNames() As Specialized.StringCollection
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            ' Numbering counts deleted persons too, so positions line up with Persons. For
            ' example, a deleted second entry reads "2. (Deleted Person)".
            Dim sc As New Specialized.StringCollection
            Dim i As Integer = 1
            For Each Person As Person In Persons
                If Person.Deleted Then
                    sc.Add(CStr(i) & ". (Deleted Person)")
                Else
                    sc.Add(CStr(i) & ". " & Person.FirstName & " " & Person.LastName)
                End If
                i += 1
            Next
            Return sc
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal value As Specialized.StringCollection)
        End Set
    End Property

#End Region
End Class
