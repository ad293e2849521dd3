' Holds the extra rating details of a policy built on PropertyPolicy: business facts, liability
' limits and property amounts, each kept in a private field behind a plain property. Three
' properties, BuildingAmount, SqFt and YearsOfExperience, hold no state of their own and forward
' to DwellingAmount, Area and YearsInBusiness. Clone makes a shallow copy that gets its own
' Insured. GetChanges compares this instance with an earlier snapshot of the same runtime type,
' adding the properties declared here, read by reflection, to the list the base class builds.
Imports System.Collections.Generic
Imports System.Xml.Serialization
Imports System.Reflection
Imports PRISATRO.Utilities.Database
''' <summary>Concrete example of business entity.</summary>
<SerializableAttribute()> _
<XmlTypeAttribute(AnonymousType:=False, Namespace:="http://www.sample-agency.example/data", TypeName:="COPolicy")> _
<XmlRootAttribute(ElementName:="COPolicy")> _
<ClassStorage("tblCOPolicy")> _
Public Class COPolicy
    Inherits PropertyPolicy

#Region " Private Fields "

    ''' <summary>
    ''' Coverage flags start with general liability and property on and alarm off, so a new instance
    ''' reports both coverages until a caller clears them.
    ''' </summary>
    Private m_bHasAlarm As Boolean = False
    Private m_bHasGenLiab As Boolean = True
    Private m_bHasProperty As Boolean = True
    Private m_dtCurrentInsuranceExpires As Date = IPTime.LocalTime.Date

    ''' <summary>
    ''' All amounts and limits default to zero, and so do the counts below; nothing in this class
    ''' checks any of them for sign or range.
    ''' </summary>
    Private m_dAnnualReceipts As Double = 0
    Private m_dEachOccurrence As Double = 0
    Private m_dFireDamageLimit As Double = 0
    Private m_dGenAggregateAmount As Double = 0
    Private m_dGlassAmount As Double = 0
    Private m_dLossOfEarningsAmount As Double = 0
    Private m_dMedPayLimit As Double = 0
    Private m_dPayrollAmount As Double = 0
    Private m_dPersonalAdvertisingInjuryLimit As Double = 0
    Private m_dProductsAggregateAmount As Double = 0
    Private m_dPumpCanopyAmount As Double = 0
    Private m_dSignAmount As Double = 0

    Private m_iAgeOfRoof As Integer = 0
    Private m_iAreaSqft As Integer = 0
    Private m_iNumberOfEmployees As Integer = 0
    Private m_iYearsInBusiness As Integer = 0

    ''' <summary>
    ''' Text fields start as String.Empty rather than Nothing, so string members can be called on
    ''' them before any value is set.
    ''' </summary>
    Private m_strBusinessType As String = String.Empty
    Private m_strCurrentInsurance As String = String.Empty
    Private m_strOwnedLeased As String = String.Empty
    Private m_strSpecialLicense As String = String.Empty

#End Region

#Region " Public Methods and Functions "

    ''' <summary>
    ''' Returns a shallow copy made by MemberwiseClone, then swaps in a clone of Insured so that
    ''' edits to the copy's insured do not reach this instance. Any other reference held in a field,
    ''' including those of the base class, is still shared. Insured must be set, since its Clone is
    ''' called with no null check.
    ''' </summary>
    Public Function Clone() As COPolicy

        Dim oNew As COPolicy = CType(Me.MemberwiseClone, COPolicy)
        oNew.Insured = Me.Insured.Clone

        Return oNew
    End Function

    ''' <summary>
    ''' Gives the same result as Clone and adds nothing to it.
    ''' </summary>
    Public Function Copy() As COPolicy
        Return Clone()
    End Function

    ''' <summary>
    ''' Builds the list of differences between this instance (current values) and oPolicy (original
    ''' values). The base class fills the list first, then each public instance property declared in
    ''' this class is read on both objects and compared. Example: AgeOfRoof 10 in oPolicy and 12
    ''' here adds an entry named AgeOfRoof with OriginalValue 10 and CurrentValue 12. Because the
    ''' aliases read the same fields, a changed Area also appears as SqFt, and a changed
    ''' YearsInBusiness also appears as YearsOfExperience.
    ''' </summary>
    Public Overrides Function GetChanges(ByRef oPolicy As InsPolicy) As System.Collections.Generic.List(Of PropertyValueChange)
        If oPolicy Is Nothing Then Return New List(Of PropertyValueChange) 'Handles New Policy Case

        ' The runtime types must match exactly, so even a subclass of COPolicy passed here throws
        ' InvalidOperationException instead of being compared.
        If Me.GetType IsNot oPolicy.GetType Then
            Throw New InvalidOperationException(String.Format("Unable to obtain changes for this instance. The Policy passed is of a different type ({0}) when a type of {1} was expected.", oPolicy.GetType.Name, Me.GetType.Name))
        End If
        Dim oChangeList As System.Collections.Generic.List(Of PropertyValueChange) = MyBase.GetChanges(oPolicy)
        Dim change As PropertyValueChange
        ' DeclaredOnly limits the scan to properties of this class; inherited ones are reached
        ' only through MyBase.GetChanges above.
        Dim propertiesToCompare As System.Reflection.PropertyInfo() = Me.GetType.GetProperties(Reflection.BindingFlags.DeclaredOnly Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance)
        For Each item As PropertyInfo In propertiesToCompare
            Dim strName As String = item.Name
            Dim bNotEqual As Boolean
            ' Write-only properties have no getter and would be skipped; every property in this
            ' class has one.
            If item.GetGetMethod IsNot Nothing Then
                ' The values come back boxed as Object, so the <> is late-bound: numbers and
                ' booleans compare by value and strings by text rather than by reference.
                bNotEqual = (item.GetValue(Me, Nothing) <> item.GetValue(oPolicy, Nothing))
                If (bNotEqual) Then
                    change = New PropertyValueChange()
                    change.PropertyName = item.Name
                    change.OriginalValue = item.GetValue(oPolicy, Nothing)
                    change.CurrentValue = item.GetValue(Me, Nothing)
                    ' Entries are appended after the base class's entries, in the order
                    ' GetProperties returned the properties.
                    oChangeList.Add(change)
                End If
            End If
        Next
        propertiesToCompare = Nothing
        Return oChangeList
    End Function

#End Region

#Region " Public Properties "
    ''' <summary>
    ''' DebuggerStepThrough on these accessors makes the debugger step over them; PayrollAmount
    ''' lacks it, so stepping enters that one.
    ''' </summary>
    Public Property AgeOfRoof() As Integer
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return m_iAgeOfRoof
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal Value As Integer)
            m_iAgeOfRoof = Value
        End Set
    End Property

    Public Property Area() As Integer
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return m_iAreaSqft
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal Value As Integer)
            m_iAreaSqft = Value
        End Set
    End Property

    Public Property AnnualReceipts() As Double
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return m_dAnnualReceipts
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal Value As Double)
            m_dAnnualReceipts = Value
        End Set
    End Property

    ''' <summary>
    ''' Holds no value itself: it reads and writes DwellingAmount from the base class, so both names
    ''' always show the same amount and setting one changes the other.
    ''' </summary>
    Public Property BuildingAmount() As Double
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return Me.DwellingAmount
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal Value As Double)
            Me.DwellingAmount = Value
        End Set
    End Property

    Public Property BusinessType() As String
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return m_strBusinessType
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal Value As String)
            m_strBusinessType = Value
        End Set
    End Property

    Public Property CurrentInsurance() As String
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return m_strCurrentInsurance
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal Value As String)
            m_strCurrentInsurance = Value
        End Set
    End Property

    Public Property EachOccurrenceAmount() As Double
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return m_dEachOccurrence
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal Value As Double)
            m_dEachOccurrence = Value
        End Set
    End Property

    Public Property FireDamageLimit() As Double
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return m_dFireDamageLimit
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal Value As Double)
            m_dFireDamageLimit = Value
        End Set
    End Property

    Public Property GenAggregateAmount() As Double
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return m_dGenAggregateAmount
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal Value As Double)
            m_dGenAggregateAmount = Value
        End Set
    End Property

    Public Property GlassAmount() As Double
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return m_dGlassAmount
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal Value As Double)
            m_dGlassAmount = Value
        End Set
    End Property

    Public Property HasAlarm() As Boolean
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return m_bHasAlarm
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal Value As Boolean)
            m_bHasAlarm = Value
        End Set
    End Property

    Public Property HasGenLiab() As Boolean
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return m_bHasGenLiab
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal Value As Boolean)
            m_bHasGenLiab = Value
        End Set
    End Property

    Public Property HasProperty() As Boolean
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return m_bHasProperty
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal Value As Boolean)
            m_bHasProperty = Value
        End Set
    End Property

    Public Property LossOfEarningsAmount() As Double
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return m_dLossOfEarningsAmount
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal Value As Double)
            m_dLossOfEarningsAmount = Value
        End Set
    End Property

    Public Property MedPayLimit() As Double
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return m_dMedPayLimit
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal Value As Double)
            m_dMedPayLimit = Value
        End Set
    End Property

    Public Property NumberOfEmployees() As Integer
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return m_iNumberOfEmployees
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal Value As Integer)
            m_iNumberOfEmployees = Value
        End Set
    End Property

    Public Property OwnedLeased() As String
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return m_strOwnedLeased
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal Value As String)
            m_strOwnedLeased = Value
        End Set
    End Property

    Public Property PayrollAmount() As Double
        Get
            Return m_dPayrollAmount
        End Get
        Set(ByVal value As Double)
            m_dPayrollAmount = value
        End Set
    End Property

    Public Property PersonalAdvertisingInjuryLimit() As Double
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return m_dPersonalAdvertisingInjuryLimit
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal Value As Double)
            m_dPersonalAdvertisingInjuryLimit = Value
        End Set
    End Property

    Public Property ProductsAggregateAmount() As Double
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return m_dProductsAggregateAmount
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal Value As Double)
            m_dProductsAggregateAmount = Value
        End Set
    End Property

    Public Property PumpCanopyAmount() As Double
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return m_dPumpCanopyAmount
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal Value As Double)
            m_dPumpCanopyAmount = Value
        End Set
    End Property

    Public Property SignAmount() As Double
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return m_dSignAmount
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal Value As Double)
            m_dSignAmount = Value
        End Set
    End Property

    Public Property SpecialLicense() As String
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return m_strSpecialLicense
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal Value As String)
            m_strSpecialLicense = Value
        End Set
    End Property

    ''' <summary>
    ''' Alias of Area with no field of its own; both names read and write m_iAreaSqft. XmlSerializer
    ''' writes every public read/write property, so both elements appear in the output, and when
    ''' reading, whichever comes later sets the shared value.
    ''' </summary>
    Public Property SqFt() As Integer
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return Me.Area
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal Value As Integer)
            Me.Area = Value
        End Set
    End Property

    Public Property YearsInBusiness() As Integer
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return m_iYearsInBusiness
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal Value As Integer)
            m_iYearsInBusiness = Value
        End Set
    End Property

    ''' <summary>
    ''' Alias of YearsInBusiness; a value set under either name is returned by both.
    ''' </summary>
    Public Property YearsOfExperience() As Integer
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return Me.YearsInBusiness
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal Value As Integer)
            Me.YearsInBusiness = Value
        End Set
    End Property

#End Region

End Class
