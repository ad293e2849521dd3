' Models a homeowner's policy on top of PropertyPolicy, adding dwelling details, limits and
' coverage amounts, and its attributes map it to XML and to tblHOPolicy storage. The constructor
' fixes a twelve-month term, Clone gives the copy its own insured parties, and GetChanges extends
' the base comparison by reflecting over the public properties the runtime type declares.
' CoverageA to CoverageD and SqFt are aliases that read and write other properties and hold no
' data of their own. Setters store values as given, with no range checks and no change flag.
Imports System.Xml.Serialization
Imports PRISATRO.Utilities
Imports PRISATRO.Utilities.Database

<XmlRootAttribute("HOPolicy"), XmlTypeAttribute(TypeName:="HOPolicy", [Namespace]:="http://www.policydata.example/data", AnonymousType:=False)> _
<Serializable()> _
<ClassStorageAttribute("tblHOPolicy")> _
Partial Public Class HOPolicy
    Inherits PropertyPolicy

    ''' <summary>
    ''' The values 0 to 3 are set explicitly, so stored or serialised numbers stay stable if the
    ''' members are reordered; each Description attribute supplies that member's display text.
    ''' </summary>
    <XmlRootAttribute(ElementName:="UsageType")> _
    <XmlTypeAttribute(AnonymousType:=False, [Namespace]:="http://www.policydata.example/data", TypeName:="HOPolicy:UsageType")> _
    Public Enum UsageType
        ''' <summary>
        ''' An insured who lives in this home most of the time.
        ''' </summary>
        <System.ComponentModel.Description("Primary")> Primary = 0
        ''' <summary>
        ''' An insured who does not live in this home most of the time.
        ''' </summary>
        <System.ComponentModel.Description("Secondary")> _
        Secondary = 1
        ''' <summary>
        ''' The key difference in a vacant usage is that there is no personal property exposure for theft.
        ''' </summary>
        <System.ComponentModel.Description("Vacant")> _
        Vacant = 2
        ''' <summary>
        ''' A rented dwelling is coded when you are writing coverage for a lessor. With rented, there is no personal property coverage. 
        ''' </summary>
        <System.ComponentModel.Description("Rented")> _
        Rented = 3
    End Enum

#Region "Member Variables"
    Private m_bFireStationNearby As Boolean = False
    Private m_bHasAlarm As Boolean = False
    Private m_bHasPool As Boolean = False
    Private m_bHasReplaceCost As Boolean = False
    Private m_dDeductible As Double = 0
    Private m_dLiabilityLimit As Double = 0
    Private m_dMedicalPayLimit As Double = 0
    Private m_dDwellingAmount As Double = 0
    Private m_dContentsAmount As Double = 0
    Private m_dAddlStructureAmount As Double = 0
    Private m_dLossOfUseAmount As Double = 0
    Private m_iAgeOfRoof As Integer = 0
    Private m_iAreaSqft As Integer = 0
    Private m_strForm As String = String.Empty
    Private m_strRooms As String = String.Empty
    ''' <summary>
    ''' With no initialiser, a new policy starts as Primary, the member whose value is 0.
    ''' </summary>
    Private m_eUsageType As UsageType
#End Region

    Sub New()
        MyBase.New()
        ' These base members are set after MyBase.New, so they replace whatever the base
        ' constructor assigned; the number 12 and the text "12 Months" are separate literals that
        ' must be kept in step by hand.
        Term = 12
        TermDuration = PRISATRO.Utilities.Duration.Months
        PolicyTerm = "12 Months"
    End Sub

    Public Function Clone() As HOPolicy
        ' MemberwiseClone copies every field shallowly. The value-type and string fields declared
        ' here need nothing more, but Insured and OtherInsured are replaced with clones of their
        ' own so the copy does not share them. Clone is called on both, so both must be set.
        Dim oClone As HOPolicy = MyBase.MemberwiseClone
        oClone.Insured = Insured.Clone
        oClone.OtherInsured = OtherInsured.Clone
        Return oClone
    End Function

    Function Copy() As HOPolicy
        Return Clone()
    End Function

    ''' <summary>
    ''' Returns the base changes followed by changes in declared properties. When oPolicy is Nothing
    ''' the result is empty, with no base changes either, and a policy of another type throws
    ''' InvalidOperationException before anything is compared.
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
        ' The list comes from Me.GetType with DeclaredOnly, so when this runs on a subclass of
        ' HOPolicy only that subclass's own properties are compared here, not the ones in this
        ' file.
        For Each oProp As System.Reflection.PropertyInfo In aProperties
            ' Only Case Else exists, so every declared property with a getter is compared, aliases
            ' included. Changing Area from 1500 to 1800 yields one entry for Area and another for
            ' SqFt, and the same doubling happens for AddlStructureAmount with CoverageC and for
            ' LossOfUseAmount with CoverageD.
            Select Case oProp.Name
                Case Else
                    If oProp.GetGetMethod IsNot Nothing Then
                        ' GetValue returns Object, so this is the late-bound <> operator, which
                        ' compares the numbers, booleans, strings and enum values held here by
                        ' value.
                        If oProp.GetValue(Me, Nothing) <> oProp.GetValue(oPolicy, Nothing) Then
                            ' The variable is filled field by field without New, so
                            ' PropertyValueChange is a value type; each Add stores a copy, which
                            ' lets the same local be refilled on the next pass.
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

        Return lst
    End Function


#Region "Public Properties"
    Public Overridable Property AddlStructureAmount() As Double
        <System.Diagnostics.DebuggerStepThrough()> Get
            Return m_dAddlStructureAmount
        End Get
        <System.Diagnostics.DebuggerStepThrough()> Set(ByVal Value As Double)
            m_dAddlStructureAmount = Value
        End Set
    End Property
    Public Overridable Property AgeOfRoof() As Integer
        <System.Diagnostics.DebuggerStepThrough()> Get
            Return m_iAgeOfRoof
        End Get
        <System.Diagnostics.DebuggerStepThrough()> Set(ByVal Value As Integer)
            m_iAgeOfRoof = Value
        End Set
    End Property
    ''' <summary>
    ''' Holds square footage, and SqFt reads and writes this same value.
    ''' </summary>
    Public Overridable Property Area() As Integer
        <System.Diagnostics.DebuggerStepThrough()> Get
            Return m_iAreaSqft
        End Get
        <System.Diagnostics.DebuggerStepThrough()> Set(ByVal Value As Integer)
            m_iAreaSqft = Value
        End Set
    End Property
    ''' <summary>
    ''' Reads and writes DwellingAmount instead of a field, so both names show one amount unless
    ''' either is overridden.
    ''' </summary>
    Public Overridable Property CoverageA() As Double
        <System.Diagnostics.DebuggerStepThrough()> Get
            Return DwellingAmount
        End Get
        <System.Diagnostics.DebuggerStepThrough()> Set(ByVal Value As Double)
            DwellingAmount = Value
        End Set
    End Property
    ''' <summary>
    ''' Alias of ContentsAmount, with no storage of its own.
    ''' </summary>
    Public Overridable Property CoverageB() As Double
        <System.Diagnostics.DebuggerStepThrough()> Get
            Return ContentsAmount
        End Get
        <System.Diagnostics.DebuggerStepThrough()> Set(ByVal Value As Double)
            ContentsAmount = Value
        End Set
    End Property
    ''' <summary>
    ''' Alias of AddlStructureAmount; a change to either one is reported under both names by
    ''' GetChanges.
    ''' </summary>
    Public Overridable Property CoverageC() As Double
        <System.Diagnostics.DebuggerStepThrough()> Get
            Return AddlStructureAmount
        End Get
        <System.Diagnostics.DebuggerStepThrough()> Set(ByVal Value As Double)
            AddlStructureAmount = Value
        End Set
    End Property

    ''' <summary>
    ''' Alias of LossOfUseAmount, doubled in GetChanges in the same way as CoverageC.
    ''' </summary>
    Public Overridable Property CoverageD() As Double
        <System.Diagnostics.DebuggerStepThrough()> Get
            Return LossOfUseAmount
        End Get
        <System.Diagnostics.DebuggerStepThrough()> Set(ByVal Value As Double)
            LossOfUseAmount = Value
        End Set
    End Property

    Public Overridable Property Deductible() As Double
        <System.Diagnostics.DebuggerStepThrough()> Get
            Return m_dDeductible
        End Get
        <System.Diagnostics.DebuggerStepThrough()> Set(ByVal Value As Double)
            m_dDeductible = Value
        End Set
    End Property
    Public Overridable Property HasAlarm() As Boolean
        <System.Diagnostics.DebuggerStepThrough()> Get
            Return m_bHasAlarm
        End Get
        <System.Diagnostics.DebuggerStepThrough()> Set(ByVal Value As Boolean)
            m_bHasAlarm = Value
        End Set
    End Property
    Public Overridable Property HasFireStationNearby() As Boolean
        <System.Diagnostics.DebuggerStepThrough()> Get
            Return m_bFireStationNearby
        End Get
        <System.Diagnostics.DebuggerStepThrough()> Set(ByVal Value As Boolean)
            m_bFireStationNearby = Value
        End Set
    End Property
    Public Overridable Property HasReplaceCostCoverage() As Boolean
        <System.Diagnostics.DebuggerStepThrough()> Get
            Return m_bHasReplaceCost
        End Get
        <System.Diagnostics.DebuggerStepThrough()> Set(ByVal Value As Boolean)
            m_bHasReplaceCost = Value
        End Set
    End Property
    Public Overridable Property HasSwimmingPool() As Boolean
        <System.Diagnostics.DebuggerStepThrough()> Get
            Return m_bHasPool
        End Get
        <System.Diagnostics.DebuggerStepThrough()> Set(ByVal Value As Boolean)
            m_bHasPool = Value
        End Set
    End Property

    Public Overridable Property LiabLimit() As Double
        <System.Diagnostics.DebuggerStepThrough()> Get
            Return m_dLiabilityLimit
        End Get
        <System.Diagnostics.DebuggerStepThrough()> Set(ByVal Value As Double)
            m_dLiabilityLimit = Value
        End Set
    End Property
    Public Overridable Property LossOfUseAmount() As Double
        <System.Diagnostics.DebuggerStepThrough()> Get
            Return m_dLossOfUseAmount
        End Get
        <System.Diagnostics.DebuggerStepThrough()> Set(ByVal Value As Double)
            m_dLossOfUseAmount = Value
        End Set
    End Property
    Public Overridable Property MedPayLimit() As Double
        <System.Diagnostics.DebuggerStepThrough()> Get
            Return m_dMedicalPayLimit
        End Get
        <System.Diagnostics.DebuggerStepThrough()> Set(ByVal Value As Double)
            m_dMedicalPayLimit = Value
        End Set
    End Property

    ''' <summary>
    ''' Free text with no format enforced; Nothing is stored as given.
    ''' </summary>
    Public Overridable Property RoomLayout() As String
        <System.Diagnostics.DebuggerStepThrough()> Get
            Return m_strRooms
        End Get
        <System.Diagnostics.DebuggerStepThrough()> Set(ByVal Value As String)
            m_strRooms = Value
        End Set
    End Property
    ''' <summary>
    ''' Goes through the Area property rather than the field, so an override of Area also changes
    ''' what SqFt returns.
    ''' </summary>
    Public Overridable Property SqFt() As Integer
        <System.Diagnostics.DebuggerStepThrough()> Get
            Return Area
        End Get
        <System.Diagnostics.DebuggerStepThrough()> Set(ByVal Value As Integer)
            Area = Value
        End Set
    End Property


    ''' <summary>
    ''' Indicator of how the home will be used; Primary, Secondary, Vacant or Rented
    ''' </summary>
    Public Overridable Property Usage() As UsageType
        <System.Diagnostics.DebuggerStepThrough()> Get
            Return m_eUsageType
        End Get
        <System.Diagnostics.DebuggerStepThrough()> Set(ByVal Value As UsageType)
            ' Enum assignment is not range-checked, so a number outside the four named members can
            ' be stored here.
            m_eUsageType = Value
        End Set
    End Property

#End Region

End Class
