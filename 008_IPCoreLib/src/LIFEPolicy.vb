' Two serializable policy classes extend shared policy bases with their own fields, copying and
' change tracking. Each GetChanges starts from the base class's list of PropertyValueChange
' entries. It then uses reflection to compare the public properties its own runtime type declares,
' treating this instance as current and the passed policy as original. LIFEPolicy also diffs its
' Persons list position by position, hands each pair to Person.GetChanges, and offers PersonNames
' as a numbered view rebuilt from Persons. MHPolicy starts on a 12-month term and maps Value and
' YearBuilt onto inherited dwelling fields.
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml.Serialization
Imports Newtonsoft.Json

<Serializable()> _
<XmlType(Namespace:="http://www.coverdesk.example/data", TypeName:="LIFEPolicy")> _
<XmlRoot(ElementName:="LIFEPolicy")> _
Public Class LIFEPolicy
   Inherits InsPolicy


   ''' <summary>
   ''' Starts with an empty list so Clone, GetChanges and PersonNames can enumerate Persons without
   ''' a null check; they assume it stays non-Nothing.
   ''' </summary>
   Public Sub New()
      m_lstPersons = New List(Of Person)
   End Sub

   Public Function Clone() As LIFEPolicy
      ' MemberwiseClone is shallow, so the clone would share Insured and the people list with this
      ' instance until the next steps replace both.
      Dim r As LIFEPolicy = MemberwiseClone()
      r.Insured = Insured.Clone
      ' A new list must be assigned before adding, or the cloned people would be appended to the
      ' list still shared with the original. Cloning in order keeps indexes aligned, which matters
      ' because GetChanges compares people by position.
      r.Persons = New List(Of Person)
      For Each X As Person In Persons
         r.Persons.Add(X.Clone)
      Next

      Return r
   End Function

   ''' <summary>
   ''' Alias for Clone; returns the same copy with its own Insured and Persons.
   ''' </summary>
   Public Function Copy() As LIFEPolicy
      Return Clone()
   End Function


   Private m_lstPersons As List(Of Person)

   ''' <summary>
   ''' Returns an empty list for Nothing and throws InvalidOperationException when runtime types
   ''' differ, including a subclass compared against a plain LIFEPolicy.
   ''' </summary>
   Public Overrides Function GetChanges(ByRef oPolicy As InsPolicy) As System.Collections.Generic.List(Of PropertyValueChange)
      If (oPolicy Is Nothing) Then
         Return New List(Of PropertyValueChange)
      End If

      If Not Me.GetType Is oPolicy.GetType Then
         Throw New InvalidOperationException("Unable to obtain changes for this instance. The Policy passed is of a different type (" & oPolicy.GetType.Name & ") when a type of " & Me.GetType.Name & " was expected.")
      End If

      ' Base-class differences come first; DeclaredOnly then limits this loop to properties the
      ' runtime type declares itself, so inherited ones are not reported twice.
      Dim arChanges As List(Of PropertyValueChange) = MyBase.GetChanges(oPolicy)

      Dim arProperties As Reflection.PropertyInfo() = Me.GetType.GetProperties(Reflection.BindingFlags.DeclaredOnly Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance)
      For Each piProperty As Reflection.PropertyInfo In arProperties
         Select Case piProperty.Name
            ' The list and its name view are diffed element by element below instead of by the
            ' value comparison in Case Else.
            Case "Persons", "PersonNames"
               Continue For
            Case Else
               ' Properties without a getter are skipped because GetValue needs one. The object
               ' operands of <> are compared at run time; OriginalValue comes from oPolicy and
               ' CurrentValue from this instance.
               If Not (piProperty.GetGetMethod Is Nothing) Then
                  If piProperty.GetValue(Me, Nothing) <> piProperty.GetValue(oPolicy, Nothing) Then
                     Dim propChange As New PropertyValueChange
                     propChange.PropertyName = piProperty.Name
                     propChange.OriginalValue = piProperty.GetValue(oPolicy, Nothing)
                     propChange.CurrentValue = piProperty.GetValue(Me, Nothing)
                     arChanges.Add(propChange)
                  End If
               End If
         End Select
      Next

      arProperties = Nothing

      '-----------------------
      '   PERSON changes
      '-----------------------
      Dim PersonContainer As String = "* Person changes -------------------------------------------"
      Dim PersonHolder As New PropertyValueChange
      PersonHolder.PropertyName = PersonContainer
      Dim Changes As New List(Of PropertyValueChange)
      ' Index of the last slot in the longer list. Example: 3 current people and 2 original gives
      ' 2, so slots 0 and 1 are compared pairwise and slot 2 takes the added branch; two empty
      ' lists give -1 and the loop never runs.
      Dim highestCount As Integer = Math.Max(Persons.Count - 1, CType(oPolicy, LIFEPolicy).Persons.Count - 1)


      ' People are matched by position, not identity: removing the first of three reports
      ' differences at slots 0 and 1 wherever the shifted people differ, and a removal at slot 2.
      For X As Integer = 0 To highestCount
         If X > Persons.Count - 1 Then

            ' Item removed
            arChanges.Add(PersonHolder)
            PersonHolder.PropertyName = "* Removed Person"
            arChanges.Add(PersonHolder)
            PersonHolder.PropertyName = PersonContainer

            ' A removed person is diffed with a freshly constructed Person as the current side and
            ' the original entry as the argument.
            arChanges.AddRange(New Person().GetChanges(CType(oPolicy, LIFEPolicy).Persons(X)))
         ElseIf X > CType(oPolicy, LIFEPolicy).Persons.Count - 1 Then

            ' Item added
            arChanges.Add(PersonHolder)
            PersonHolder.PropertyName = "* Added Person"
            arChanges.Add(PersonHolder)
            PersonHolder.PropertyName = PersonContainer

            ' An added person is the current side, diffed against a fresh Person as the original.
            arChanges.AddRange((Persons.Item(X)).GetChanges(New Person))
         Else
            Changes.Clear()
            ' Changes is replaced by the list Person.GetChanges returns; the Clear before it only
            ' empties the previous pair's list, whose entries were already copied into arChanges.
            Changes = Persons.Item(X).GetChanges(CType(oPolicy, LIFEPolicy).Persons(X))
            ' The header entry goes in only for pairs that differ, so unchanged people add
            ' nothing.
            If Changes.Count > 0 Then
               arChanges.Add(PersonHolder)
               arChanges.AddRange(Changes)
            End If

         End If
      Next

      Changes.Clear()
      Changes = Nothing
      Return arChanges
   End Function

   Public Property Persons() As System.Collections.Generic.List(Of Person)
      <System.Diagnostics.DebuggerStepThrough()> _
      Get
         Return m_lstPersons
      End Get
      <System.Diagnostics.DebuggerStepThrough()> _
      Set(ByVal value As System.Collections.Generic.List(Of Person))
         m_lstPersons = value
      End Set
   End Property

   ''' <summary>
   ''' Rebuilt from Persons on every read and numbered from 1; deleted people keep their number but
   ''' show a placeholder. Example: (A B), a deleted person, (C D) reads as '1. A B', '2. (Deleted
   ''' Person)', '3. C D'. The empty setter discards any assigned value.
   ''' </summary>
   Public Property PersonNames() As System.Collections.Specialized.StringCollection
      <System.Diagnostics.DebuggerStepThrough()> _
      Get
         Dim strCol As New Collections.Specialized.StringCollection
         Dim X As Integer = 1
         For Each oPerson As Person In Persons
            If oPerson.Deleted Then
               strCol.Add(X & ". (Deleted Person)")
            Else
               strCol.Add(X & ". " & oPerson.FirstName & " " & oPerson.LastName)
            End If
            X += 1
         Next

         Return strCol
      End Get
      <System.Diagnostics.DebuggerStepThrough()> _
      Set(ByVal value As System.Collections.Specialized.StringCollection)

      End Set
   End Property

End Class


<Serializable()> _
<XmlType(Namespace:="http://www.coverdesk.example/data", TypeName:="MHPolicy")> _
<XmlRoot(ElementName:="MHPolicy")> _
Public Class MHPolicy
   Inherits PropertyPolicy


   ''' <summary>
   ''' Term, TermDuration and the display text PolicyTerm are set together so a new policy starts
   ''' with all three describing the same 12 months.
   ''' </summary>
   Sub New()

      Me.Term = 12
      Me.TermDuration = PRISATRO.Utilities.Duration.Months
      Me.PolicyTerm = "12 Months"

   End Sub

   Public Function Clone() As MHPolicy
      ' Shallow copy, then separate copies of Insured and OtherInsured so edits to either on the
      ' clone leave this instance unchanged; other reference-typed members stay shared.
      Dim r As MHPolicy = MemberwiseClone()

      r.Insured = Insured.Clone
      r.OtherInsured = OtherInsured.Clone

      Return r

   End Function

   Public Function Copy() As MHPolicy
      Return Clone()
   End Function

   ''' <summary>
   ''' Same contract as LIFEPolicy.GetChanges: empty list for Nothing, exception on a different
   ''' runtime type, base differences first.
   ''' </summary>
   Public Overrides Function GetChanges(ByRef oPolicy As InsPolicy) As System.Collections.Generic.List(Of PropertyValueChange)
      If (oPolicy Is Nothing) Then
         Return New List(Of PropertyValueChange)
      End If

      If Not Me.GetType Is oPolicy.GetType Then
         Throw New InvalidOperationException("Unable to obtain changes for this instance. The Policy passed is of a different type (" & oPolicy.GetType.Name & ") when a type of " & Me.GetType.Name & " was expected.")
      End If

      Dim arChanges As List(Of PropertyValueChange) = MyBase.GetChanges(oPolicy)

      ' Every public property the runtime type declares is compared with no exclusions, including
      ' Value and YearBuilt, so changes to DwellingAmount or YearOfConstruction also appear under
      ' those names.
      Dim arProperties As Reflection.PropertyInfo() = Me.GetType.GetProperties(Reflection.BindingFlags.DeclaredOnly Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance)
      For Each piProperty As Reflection.PropertyInfo In arProperties
         Select Case piProperty.Name
            Case Else
               If Not (piProperty.GetGetMethod Is Nothing) Then
                  If piProperty.GetValue(Me, Nothing) <> piProperty.GetValue(oPolicy, Nothing) Then
                     Dim propChange As New PropertyValueChange
                     propChange.PropertyName = piProperty.Name
                     propChange.OriginalValue = piProperty.GetValue(oPolicy, Nothing)
                     propChange.CurrentValue = piProperty.GetValue(Me, Nothing)
                     arChanges.Add(propChange)
                  End If
               End If
         End Select
      Next

      arProperties = Nothing

      Return arChanges
   End Function

   ''' <summary>
   ''' Amounts default to 0 and text fields to empty strings, so two untouched policies compare
   ''' equal field by field in GetChanges.
   ''' </summary>
   Public Overridable Property AdjacentStructureAmount() As Double
      <System.Diagnostics.DebuggerStepThrough()> _
      Get
         Return m_dAdjacentStructureAmount
      End Get
      <System.Diagnostics.DebuggerStepThrough()> _
      Set(ByVal value As Double)
         m_dAdjacentStructureAmount = value
      End Set
   End Property
   Private m_dAdjacentStructureAmount As Double = 0

   Public Overridable Property Deductible() As Double
      <System.Diagnostics.DebuggerStepThrough()> _
      Get
         Return m_dDeductible
      End Get
      <System.Diagnostics.DebuggerStepThrough()> _
      Set(ByVal value As Double)
         m_dDeductible = value
      End Set
   End Property
   Private m_dDeductible As Double = 0

   Public Overridable Property FirePlace() As String
      <System.Diagnostics.DebuggerStepThrough()> _
      Get
         Return m_strFirePlace
      End Get
      <System.Diagnostics.DebuggerStepThrough()> _
      Set(ByVal value As String)
         m_strFirePlace = value
      End Set
   End Property
   Private m_strFirePlace As String = String.Empty

   Public Overridable Property FloodLimit() As Double
      <System.Diagnostics.DebuggerStepThrough()> _
      Get
         Return m_dFloodLimit
      End Get
      <System.Diagnostics.DebuggerStepThrough()> _
      Set(ByVal value As Double)
         m_dFloodLimit = value
      End Set
   End Property
   Private m_dFloodLimit As Double = 0

   Public Overridable Property InsideCityLimits() As Boolean
      <System.Diagnostics.DebuggerStepThrough()> _
      Get
         Return m_bInsideCityLimits
      End Get
      <System.Diagnostics.DebuggerStepThrough()> _
      Set(ByVal value As Boolean)
         m_bInsideCityLimits = value
      End Set
   End Property
   Private m_bInsideCityLimits As Boolean = False

   Public Overridable Property LengthWidth() As String
      <System.Diagnostics.DebuggerStepThrough()> _
      Get
         Return m_strLengthWidth
      End Get
      <System.Diagnostics.DebuggerStepThrough()> _
      Set(ByVal value As String)
         m_strLengthWidth = value
      End Set
   End Property
   Private m_strLengthWidth As String = String.Empty

   Public Overridable Property LiabLimit() As Double
      <System.Diagnostics.DebuggerStepThrough()> _
      Get
         Return m_dLiabilityLimit
      End Get
      <System.Diagnostics.DebuggerStepThrough()> _
      Set(ByVal value As Double)
         m_dLiabilityLimit = value
      End Set
   End Property
   Private m_dLiabilityLimit As Double = 0

   Public Overridable Property Make() As String
      <System.Diagnostics.DebuggerStepThrough()> _
      Get
         Return m_strMake
      End Get
      <System.Diagnostics.DebuggerStepThrough()> _
      Set(ByVal value As String)
         m_strMake = value
      End Set
   End Property
   Private m_strMake As String = String.Empty

   Public Overridable Property Model() As String
      <System.Diagnostics.DebuggerStepThrough()> _
      Get
         Return m_strModel
      End Get
      <System.Diagnostics.DebuggerStepThrough()> _
      Set(ByVal value As String)
         m_strModel = value
      End Set
   End Property
   Private m_strModel As String = String.Empty

   Public Overridable Property ParkName() As String
      <System.Diagnostics.DebuggerStepThrough()> _
      Get
         Return m_strParkName
      End Get
      <System.Diagnostics.DebuggerStepThrough()> _
      Set(ByVal value As String)
         m_strParkName = value
      End Set
   End Property
   Private m_strParkName As String = String.Empty

   Public Overridable Property ReplacementCostAmount() As Double
      <System.Diagnostics.DebuggerStepThrough()> _
      Get
         Return m_dReplacementCost
      End Get
      <System.Diagnostics.DebuggerStepThrough()> _
      Set(ByVal value As Double)
         m_dReplacementCost = value
      End Set
   End Property
   Private m_dReplacementCost As Double = 0

   ''' <summary>
   ''' Skirted, TiedDown and FirePlace hold free text rather than Boolean, so GetChanges compares
   ''' them as strings.
   ''' </summary>
   Public Overridable Property Skirted() As String
      <System.Diagnostics.DebuggerStepThrough()> _
      Get
         Return m_strSkirted
      End Get
      <System.Diagnostics.DebuggerStepThrough()> _
      Set(ByVal value As String)
         m_strSkirted = value
      End Set
   End Property
   Private m_strSkirted As String = String.Empty

   Public Overridable Property TheftAmount() As Double
      <System.Diagnostics.DebuggerStepThrough()> _
      Get
         Return m_dTheftAmount
      End Get
      <System.Diagnostics.DebuggerStepThrough()> _
      Set(ByVal value As Double)
         m_dTheftAmount = value
      End Set
   End Property
   Private m_dTheftAmount As Double = 0

   Public Overridable Property TiedDown() As String
      <System.Diagnostics.DebuggerStepThrough()> _
      Get
         Return m_strTiedDown
      End Get
      <System.Diagnostics.DebuggerStepThrough()> _
      Set(ByVal value As String)
         m_strTiedDown = value
      End Set
   End Property
   Private m_strTiedDown As String = String.Empty

   Public Overridable Property TypeOfSiding() As String
      <System.Diagnostics.DebuggerStepThrough()> _
      Get
         Return m_strTypeOfSiding
      End Get
      <System.Diagnostics.DebuggerStepThrough()> _
      Set(ByVal value As String)
         m_strTypeOfSiding = value
      End Set
   End Property
   Private m_strTypeOfSiding As String = String.Empty

   ''' <summary>
   ''' No storage of its own: reads and writes DwellingAmount, so the two always hold the same
   ''' number.
   ''' </summary>
   Public Property Value As Double
      <DebuggerStepThrough()> _
      Get
         Return Me.DwellingAmount
      End Get
      <DebuggerStepThrough()> _
      Set(value As Double)
         Me.DwellingAmount = value
      End Set
   End Property

   ''' <summary>
   ''' Alias for YearOfConstruction, in the same way Value aliases DwellingAmount.
   ''' </summary>
   Public Property YearBuilt As Integer
      <DebuggerStepThrough()> _
      Get
         Return Me.YearOfConstruction
      End Get
      <DebuggerStepThrough()> _
      Set(value As Integer)
         Me.YearOfConstruction = value
      End Set
   End Property

End Class
