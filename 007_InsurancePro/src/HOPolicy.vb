' Models a homeowner policy on top of PropertyPolicy, adding dwelling details and coverage limits.
' The constructor gives each new instance a 12-month term. Clone builds a copy with
' MemberwiseClone and then gives the copy its own Insured and OtherInsured, and Copy simply
' delegates to it. GetChanges first takes the base class's differences, then uses reflection to
' add every public instance property declared on the runtime type whose value differs. CoverageA
' through CoverageF and SqFt store nothing themselves; they read and write other amounts, so both
' names always agree.
Imports PRISATRO.Utilities.Database
Imports System.Reflection

#Region "Policy: Homeowner"
''' <summary>
''' Represents a Homeowner policy
''' </summary>
<ClassStorage("tblHOPolicy")> _
Public Class HOPolicy : Inherits PropertyPolicy

	Public Sub New()
		' Any values the base constructor assigns to Term, TermDuration or PolicyTerm are replaced
		' by the defaults set below.
		MyBase.New

		'Set Defaults
		Me.Term = 12
		' Term and the PolicyTerm display text both express 12 months, so keep them and
		' TermDuration consistent when changing the default.
		Me.TermDuration = CType(1, PRISATRO.Utilities.Duration)
		Me.PolicyTerm = "12 Months"
	End Sub

	''' <summary>
	''' Clone(Note: Method does not inherit from MemberwiseClone when defined Shadows)
	''' </summary>
	Public Shadows Function Clone() As HOPolicy
		' MemberwiseClone duplicates value-typed amounts and flags, but reference fields still
		' point at the original's objects until they are replaced below. Because Clone is Shadows,
		' a caller holding the object as InsPolicy or PropertyPolicy gets the base Clone, not this
		' one.
		Dim oPolicy As HOPolicy = DirectCast(Me.MemberwiseClone(), HOPolicy)

		'Copy (Note: The default MemberwiseClone does NOT copy object references, so we MUST clone them if necessary, with or without value assignment)
		oPolicy.Insured = Me.Insured.Clone()
		' OtherInsured is cloned too, so the copy and the original share neither insured object;
		' any reference field not reassigned here stays shared.
		oPolicy.OtherInsured = Me.OtherInsured.Clone()

		'Set any IDs needed to 0 as a default, requires override 
		oPolicy.AgencyBuzzPolicyID = 0

		' Apart from AgencyBuzzPolicyID, identifiers such as RecordID keep the original's values,
		' so the copy still refers to the same stored record.
		Return oPolicy
	End Function

	''' <summary>
	''' Creates a DEEP copy of the policy
	''' </summary>
	Public Shadows Function Copy() As HOPolicy
		' Copy returns exactly what Clone returns and adds nothing.
		Return Me.Clone
	End Function

       ''' <summary>
       ''' Returns the differences between this policy, holding the current values, and oPolicy,
       ''' holding the original ones. The base-class changes come first in the list, followed by
       ''' those for properties declared on this type. oPolicy is ByRef but is never reassigned
       ''' here.
       ''' </summary>
       Public Overrides Function GetChanges(ByRef oPolicy As InsPolicy) As List(Of ListClasses.PropertyValueChange)
           ' A missing comparison policy yields an empty list rather than an error, so the caller
           ' sees no changes.
           If oPolicy Is Nothing Then Return New List(Of ListClasses.PropertyValueChange)
           ' The check requires the exact same runtime type, so a subclass instance compared with
           ' a plain HOPolicy throws.
           If Not Me.GetType Is oPolicy.GetType Then Throw New InvalidOperationException($"Unable to obtain changes for this instance. The Policy passed is of a different type ({oPolicy.GetType.Name}) when a type of {Me.GetType.Name} was expected.")

           'Get all of the Base Properties that are defined in the base object. They are not defined "in this object", but the may be defined in the object this one inherits 
           Dim lstChanges As List(Of ListClasses.PropertyValueChange) = MyBase.GetChanges(oPolicy)

           'Get all of the Properties that are defined in this Object
           Dim oPropertyInfos() As PropertyInfo = Me.GetType.GetProperties(BindingFlags.DeclaredOnly Or BindingFlags.Instance Or BindingFlags.Public)

           ' The alias properties are declared here too, so a LiabLimit change from 100000 to
           ' 300000 is listed twice: once as LiabLimit and once as CoverageE. EnumUsage is a
           ' nested type, not a property, so only Usage appears.
           For Each oPropertyInfo As PropertyInfo In oPropertyInfos
               Try
                   ' With only Case Else, every declared property is compared. To exclude a
                   ' property, add a Case for its name above Case Else.
                   Select Case oPropertyInfo.Name
                       Case Else
                           'Must use a GET Method because SET Method could be private
                           'Note: Compare will compare the VALUE of the property, if it's reference type it will only compare THEIR VALUES (NOT REFERENCE) unless code is added to reflect as such
                           If Not oPropertyInfo.GetGetMethod Is Nothing Then
                               ' GetValue returns Object, so <> is resolved at run time on the
                               ' boxed values. For example, two Doubles that are both 0 compare
                               ' equal and add no entry.
                               If oPropertyInfo.GetValue(Me, Nothing) <> oPropertyInfo.GetValue(oPolicy, Nothing) Then
                                   Dim oPropertyValueChange As New ListClasses.PropertyValueChange
                                   oPropertyValueChange.PropertyName = oPropertyInfo.Name
                                   ' The original value is read from the passed policy and the
                                   ' current value from Me, so argument order decides which side
                                   ' is reported as original.
                                   oPropertyValueChange.OriginalValue = oPropertyInfo.GetValue(oPolicy, Nothing)
                                   oPropertyValueChange.CurrentValue = oPropertyInfo.GetValue(Me, Nothing)

                                   lstChanges.Add(oPropertyValueChange)
                               End If
                           End If
                   End Select
               Catch oEx As Exception
                   ' A property whose read or comparison throws is logged and skipped. The loop
                   ' then continues, so one failing property does not lose the other changes.
                   Logging.Log(oEx.ToString)
               End Try
           Next
           'Dereference
           oPropertyInfos = Nothing

           Return lstChanges
       End Function

       ''' <summary>
       ''' Like the plain amounts and flags below, this starts at 0 on a new policy; it is also
       ''' reachable through the CoverageC alias.
       ''' </summary>
       Public Overridable Property AddlStructureAmount As Double
           <DebuggerStepThrough()> Get
               Return m_dAddlStructureAmount
           End Get
           <DebuggerStepThrough()> Set(Value As Double)
               m_dAddlStructureAmount = Value
           End Set
       End Property : Private m_dAddlStructureAmount As Double = 0

       Public Overridable Property AgeOfRoof() As Integer
           <DebuggerStepThrough()> Get
               Return m_iAgeOfRoof
           End Get
           <DebuggerStepThrough()> Set(Value As Integer)
               m_iAgeOfRoof = Value
           End Set
       End Property : Private m_iAgeOfRoof As Integer = 0

       Public Overridable Property Area() As Integer
           <DebuggerStepThrough()> Get
               Return m_iAreaSqft
           End Get
           <DebuggerStepThrough()> Set(Value As Integer)
               m_iAreaSqft = Value
           End Set
       End Property : Private m_iAreaSqft As Integer = 0

       ''' <summary>
       ''' CoverageA has no field of its own and forwards to DwellingAmount, so setting CoverageA to
       ''' 250000 makes DwellingAmount 250000 too.
       ''' </summary>
       Public Overridable Property CoverageA As Double
           <DebuggerStepThrough()> Get
               Return DwellingAmount
           End Get
           <DebuggerStepThrough()> Set(Value As Double)
               DwellingAmount = Value
           End Set
       End Property


       ''' <summary>
       ''' Forwards to ContentsAmount. The same pattern continues below: C maps to
       ''' AddlStructureAmount, D to LossOfUseAmount, E to LiabLimit and F to MedPayLimit.
       ''' </summary>
       Public Overridable Property CoverageB As Double
           <DebuggerStepThrough()> Get
               Return ContentsAmount
           End Get
           <DebuggerStepThrough()> Set(Value As Double)
               ContentsAmount = Value
           End Set
       End Property

       Public Overridable Property CoverageC As Double
           <DebuggerStepThrough()> Get
               Return AddlStructureAmount
           End Get
           <DebuggerStepThrough()> Set(Value As Double)
               AddlStructureAmount = Value
           End Set
       End Property

       Public Overridable Property CoverageD As Double
           <DebuggerStepThrough()> Get
               Return LossOfUseAmount
           End Get
           <DebuggerStepThrough()> Set(Value As Double)
               LossOfUseAmount = Value
           End Set
       End Property

       Public Overridable Property CoverageE As Double
           <DebuggerStepThrough()> Get
               Return LiabLimit
           End Get
           <DebuggerStepThrough()> Set(Value As Double)
               LiabLimit = Value
           End Set
       End Property

       Public Overridable Property CoverageF As Double
           <DebuggerStepThrough()> Get
               Return MedPayLimit
           End Get
           <DebuggerStepThrough()> Set(Value As Double)
               MedPayLimit = Value
           End Set
       End Property

       Public Overridable Property Deductible As Double
           <DebuggerStepThrough()> Get
               Return m_dDeductible
           End Get
           <DebuggerStepThrough()> Set(ByVal value As Double)
               m_dDeductible = value
           End Set
       End Property : Private m_dDeductible As Double = 0

       Public Overridable Property HasAlarm() As Boolean
           <DebuggerStepThrough()> Get
               Return m_bHasAlarm
           End Get
           <DebuggerStepThrough()> Set(ByVal value As Boolean)
               m_bHasAlarm = value
           End Set
       End Property : Private m_bHasAlarm As Boolean = False

       Public Overridable Property HasFireStationNearby() As Boolean
           <DebuggerStepThrough()> Get
               Return m_bFireStationNearby
           End Get
           <DebuggerStepThrough()> Set(ByVal value As Boolean)
               m_bFireStationNearby = value
           End Set
       End Property : Private m_bFireStationNearby As Boolean = False

       Public Overridable Property HasReplaceCostCoverage() As Boolean
           <DebuggerStepThrough()> Get
               Return m_bHasReplaceCost
           End Get
           <DebuggerStepThrough()> Set(ByVal value As Boolean)
               m_bHasReplaceCost = value
           End Set
       End Property : Private m_bHasReplaceCost As Boolean = False

       Public Overridable Property HasSwimmingPool() As Boolean
           <DebuggerStepThrough()> Get
               Return m_bHasPool
           End Get
           <DebuggerStepThrough()> Set(ByVal value As Boolean)
               m_bHasPool = value
           End Set
       End Property : Private m_bHasPool As Boolean = False

       Public Overridable Property LiabLimit As Double
           <DebuggerStepThrough()> Get
               Return m_dLiabilityLimit
           End Get
           <DebuggerStepThrough()> Set(ByVal value As Double)
               m_dLiabilityLimit = value
           End Set
       End Property : Private m_dLiabilityLimit As Double = 0

       Public Overridable Property LossOfUseAmount As Double
           <DebuggerStepThrough()> Get
               Return m_dLossOfUseAmount
           End Get
           <DebuggerStepThrough()> Set(Value As Double)
               m_dLossOfUseAmount = Value
           End Set
       End Property : Private m_dLossOfUseAmount As Double = 0

       Public Overridable Property MedPayLimit As Double
           <DebuggerStepThrough()> Get
               Return m_dMedicalPayLimit
           End Get
           <DebuggerStepThrough()> Set(ByVal value As Double)
               m_dMedicalPayLimit = value
           End Set
       End Property : Private m_dMedicalPayLimit As Double = 0

       ''' <summary>
       ''' Starts as String.Empty rather than Nothing, so a new policy's RoomLayout can be used as a
       ''' string without a null check.
       ''' </summary>
       Public Overridable Property RoomLayout() As String
           <DebuggerStepThrough()> Get
               Return m_strRooms
           End Get
           <DebuggerStepThrough()> Set(ByVal value As String)
               m_strRooms = value
           End Set
       End Property : Private m_strRooms As String = String.Empty

       ''' <summary>
       ''' SqFt forwards to Area, which stores m_iAreaSqft, so both names read and write the same
       ''' field.
       ''' </summary>
       Public Overridable Property SqFt() As Integer
           <DebuggerStepThrough()> Get
               Return Me.Area
           End Get
           <DebuggerStepThrough()> Set(ByVal value As Integer)
               Me.Area = value
           End Set
       End Property

       ''' <summary>
       ''' Each DescriptionAttribute supplies the display text for its member. The underlying values
       ''' run from 0 to 3.
       ''' </summary>
       Public Enum EnumUsage
           <ComponentModel.DescriptionAttribute("Primary")> _
           Primary = 0
           <ComponentModel.DescriptionAttribute("Secondary")> _
           Secondary = 1
           <ComponentModel.DescriptionAttribute("Vacant")> _
           Vacant = 2
           <ComponentModel.DescriptionAttribute("Rented")> _
           Rented = 3
       End Enum

       ''' <summary>
       ''' m_eUsageType has no initializer, so a new policy's Usage is the enum's zero value,
       ''' Primary.
       ''' </summary>
       Public Overridable Property Usage() As EnumUsage
           <DebuggerStepThrough()> Get
               Return m_eUsageType
           End Get
           <DebuggerStepThrough()> Set(ByVal value As EnumUsage)
               m_eUsageType = value
           End Set
       End Property : Private m_eUsageType As EnumUsage
End Class
#End Region
