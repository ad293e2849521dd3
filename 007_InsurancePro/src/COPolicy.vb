' Holds the commercial-policy fields layered on top of PropertyPolicy, each exposed as a plain
' read/write property over a private field, with a few properties acting as second names for
' existing storage. The constructor sets the starting values of a new policy, Clone produces a
' detached copy, and GetChanges reports field-by-field differences by combining the base class's
' list with a reflection pass over the properties this class declares. Because aliases share
' storage, one edit to an aliased value is reported under every name that reads it.
Imports PRISATRO.Utilities.Database
Imports System.Reflection

''' <summary>
''' Marks the class with the storage name tblCOPolicy, using an attribute type from the imported
''' PRISATRO.Utilities.Database namespace.
''' </summary>
<ClassStorageAttribute("tblCOPolicy")>
Public Class COPolicy
    Inherits PropertyPolicy

    Private m_bHasAlarm As Boolean
    ''' <summary>
    ''' Defaults to True in the constructor, as does m_bHasProperty below; of the three flags only
    ''' m_bHasAlarm starts False.
    ''' </summary>
    Private m_bHasGenLiab As Boolean
    Private m_bHasProperty As Boolean
    ''' <summary>
    ''' Starts at the date part of LocalTime() rather than Date.MinValue.
    ''' </summary>
    Private m_dtCurrentInsuranceExpires As Date
    Private m_dAnnualReceipts As Double
    Private m_dEachOccurrence As Double
    Private m_dFireDamageLimit As Double
    Private m_dGenAggregateAmount As Double
    Private m_dGlassAmount As Double
    Private m_dLossOfEarningsAmount As Double
    Private m_dMedPayLimit As Double
    Private m_dPayrollAmount As Double
    Private m_dPersonalAdvertisingInjuryLimit As Double
    Private m_dProductsAggregateAmount As Double
    Private m_dPumpCanopyAmount As Double
    Private m_dSignAmount As Double
    Private m_iAgeOfRoof As Integer
    ''' <summary>
    ''' Backs both Area and SqFt; neither property has a field of its own.
    ''' </summary>
    Private m_iAreaSqft As Integer
    Private m_iNumberOfEmployees As Integer
    ''' <summary>
    ''' Backs both YearsInBusiness and YearsOfExperience.
    ''' </summary>
    Private m_iYearsInBusiness As Integer
    Private m_strBusinessType As String
    Private m_strCurrentInsurance As String
    Private m_strOwnedLeased As String
    Private m_strSpecialLicense As String

    ''' <summary>
    ''' The string fields declared here start as String.Empty rather than Nothing, and the amounts
    ''' and counts start at zero; SubType is an auto-property and is not set here, so it stays
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        Me.m_bHasAlarm = False
        Me.m_bHasGenLiab = True
        Me.m_bHasProperty = True
        ' Only the date part is kept, so the default expiry carries no time of day.
        Me.m_dtCurrentInsuranceExpires = LocalTime().Date
        Me.m_dAnnualReceipts = 0
        Me.m_dEachOccurrence = 0
        Me.m_dFireDamageLimit = 0
        Me.m_dGenAggregateAmount = 0
        Me.m_dGlassAmount = 0
        Me.m_dLossOfEarningsAmount = 0
        Me.m_dMedPayLimit = 0
        Me.m_dPayrollAmount = 0
        Me.m_dPersonalAdvertisingInjuryLimit = 0
        Me.m_dProductsAggregateAmount = 0
        Me.m_dPumpCanopyAmount = 0
        Me.m_dSignAmount = 0
        Me.m_iAgeOfRoof = 0
        Me.m_iAreaSqft = 0
        Me.m_iNumberOfEmployees = 0
        Me.m_iYearsInBusiness = 0
        Me.m_strBusinessType = String.Empty
        Me.m_strCurrentInsurance = String.Empty
        Me.m_strOwnedLeased = String.Empty
        Me.m_strSpecialLicense = String.Empty
    End Sub

    ''' <summary>
    ''' MemberwiseClone copies every field shallowly, inherited ones included. Insured is then
    ''' replaced with its own Clone so the two policies do not share that object, which requires
    ''' Insured not to be Nothing. The copy's AgencyBuzzPolicyID is reset to 0 while the original
    ''' keeps its value.
    ''' </summary>
    Public Overloads Function Clone() As COPolicy
        Dim copy As COPolicy = CType(Me.MemberwiseClone, COPolicy)
        copy.Insured = Me.Insured.Clone
        copy.AgencyBuzzPolicyID = 0
        Return copy
    End Function

    ''' <summary>
    ''' Returns the same result as Clone; there is no separate copying logic.
    ''' </summary>
    Public Overloads Function Copy() As COPolicy
        Return Clone()
    End Function

    ''' <summary>
    ''' Compares the current policy instance to another given policy and returns a collection of 
    ''' records containing the differences that exist between the two.
    ''' </summary>
    ''' <param name="oPolicy"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Function GetChanges(ByRef oPolicy As InsPolicy) As List(Of ListClasses.PropertyValueChange)

        ' A missing comparison target yields an empty list and skips the base class's comparison
        ' entirely.
        If oPolicy Is Nothing Then
            Return New List(Of ListClasses.PropertyValueChange)
        End If
        ' The exact runtime types must match. A PropertyPolicy or any other InsPolicy subtype
        ' passed here throws instead of being compared partially.
        If Not Me.GetType Is oPolicy.GetType Then
            Throw New InvalidOperationException(String.Format("Unable to obtain changes for this instance. The Policy passed is of a different type ({0}) when a type of {1} was expected.", oPolicy.GetType.Name, Me.GetType.Name))
        End If
        ' Inherited differences come first; the loop below only appends to this same list.
        Dim lstPropertyChanges As List(Of ListClasses.PropertyValueChange) = MyBase.GetChanges(oPolicy)
        ' DeclaredOnly limits the pass to properties declared on the runtime type, leaving
        ' inherited ones to MyBase.GetChanges. Aliases are compared separately: raising Area from
        ' 1000 to 1200 adds two entries, Area and SqFt, each with OriginalValue 1000 and
        ' CurrentValue 1200. Reflection returns properties in no guaranteed order, so the order of
        ' entries after the base items is not fixed.
        For Each oPropertyInfo As PropertyInfo In Me.GetType.GetProperties(BindingFlags.DeclaredOnly Or BindingFlags.Public Or BindingFlags.Instance)
            Try
                Dim strParameterName As String = oPropertyInfo.Name
                ' Write-only properties are skipped because there is nothing to read.
                If Not oPropertyInfo.GetGetMethod Is Nothing Then
                    ' The boxed values are compared with late-bound <>, so numbers, strings, dates
                    ' and booleans are compared by value rather than by reference.
                    If oPropertyInfo.GetValue(Me, Nothing) <> oPropertyInfo.GetValue(oPolicy, Nothing) Then
                        Dim propertyChange As New ListClasses.PropertyValueChange()
                        propertyChange.PropertyName = oPropertyInfo.Name
                        ' OriginalValue is read from the argument and CurrentValue from this
                        ' instance, so the argument is treated as the earlier state.
                        propertyChange.OriginalValue = oPropertyInfo.GetValue(oPolicy, Nothing)
                        propertyChange.CurrentValue = oPropertyInfo.GetValue(Me, Nothing)
                        lstPropertyChanges.Add(propertyChange)
                    End If
                End If
            Catch exception As Exception
                ' A failure on one property is logged and that property is left out. The loop goes
                ' on with the rest, and the method still returns the list.
                Logging.Log(exception.ToString)
            End Try
        Next
        Return lstPropertyChanges
    End Function

    Public Property AgeOfRoof() As Integer
        <DebuggerStepThrough()> Get
            Return Me.m_iAgeOfRoof
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Integer)
            Me.m_iAgeOfRoof = value
        End Set
    End Property

    Public Property Area() As Integer
        <DebuggerStepThrough()> Get
            Return Me.m_iAreaSqft
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Integer)
            Me.m_iAreaSqft = value
        End Set
    End Property

    Public Property AnnualReceipts() As Double
        <DebuggerStepThrough()> Get
            Return Me.m_dAnnualReceipts
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Double)
            Me.m_dAnnualReceipts = value
        End Set
    End Property

    ''' <summary>
    ''' Has no field of its own: it reads and writes the inherited DwellingAmount, so the two names
    ''' always hold the same value.
    ''' </summary>
    Public Property BuildingAmount() As Double
        <DebuggerStepThrough()> Get
            Return MyBase.DwellingAmount
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Double)
            MyBase.DwellingAmount = value
        End Set
    End Property

    Public Property BusinessType() As String
        <DebuggerStepThrough()> Get
            Return Me.m_strBusinessType
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            Me.m_strBusinessType = value
        End Set
    End Property

    Public Property CurrentInsurance() As String
        <DebuggerStepThrough()> Get
            Return Me.m_strCurrentInsurance
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            Me.m_strCurrentInsurance = value
        End Set
    End Property

    Public Property EachOccurrenceAmount() As Double
        <DebuggerStepThrough()> Get
            Return Me.m_dEachOccurrence
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Double)
            Me.m_dEachOccurrence = value
        End Set
    End Property

    Public Property FireDamageLimit() As Double
        <DebuggerStepThrough()> Get
            Return Me.m_dFireDamageLimit
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Double)
            Me.m_dFireDamageLimit = value
        End Set
    End Property

    Public Property GenAggregateAmount() As Double
        <DebuggerStepThrough()> Get
            Return Me.m_dGenAggregateAmount
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Double)
            Me.m_dGenAggregateAmount = value
        End Set
    End Property
    Public Property GlassAmount() As Double
        <DebuggerStepThrough()> Get
            Return Me.m_dGlassAmount
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Double)
            Me.m_dGlassAmount = value
        End Set
    End Property

    Public Property HasAlarm() As Boolean
        <DebuggerStepThrough()> Get
            Return Me.m_bHasAlarm
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Boolean)
            Me.m_bHasAlarm = value
        End Set
    End Property

    Public Property HasGenLiab() As Boolean
        <DebuggerStepThrough()> Get
            Return Me.m_bHasGenLiab
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Boolean)
            Me.m_bHasGenLiab = value
        End Set
    End Property

    Public Property HasProperty() As Boolean
        <DebuggerStepThrough()> Get
            Return Me.m_bHasProperty
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Boolean)
            Me.m_bHasProperty = value
        End Set
    End Property

    Public Property LossOfEarningsAmount() As Double
        <DebuggerStepThrough()> Get
            Return Me.m_dLossOfEarningsAmount
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Double)
            Me.m_dLossOfEarningsAmount = value
        End Set
    End Property
    Public Property MedPayLimit() As Double
        <DebuggerStepThrough()> Get
            Return Me.m_dMedPayLimit
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Double)
            Me.m_dMedPayLimit = value
        End Set
    End Property

    Public Property NumberOfEmployees() As Integer
        <DebuggerStepThrough()> Get
            Return Me.m_iNumberOfEmployees
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Integer)
            Me.m_iNumberOfEmployees = value
        End Set
    End Property

    Public Property OwnedLeased() As String
        <DebuggerStepThrough()> Get
            Return Me.m_strOwnedLeased
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            Me.m_strOwnedLeased = value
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
        <DebuggerStepThrough()> Get
            Return Me.m_dPersonalAdvertisingInjuryLimit
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Double)
            Me.m_dPersonalAdvertisingInjuryLimit = value
        End Set
    End Property
    Public Property ProductsAggregateAmount() As Double
        <DebuggerStepThrough()> Get
            Return Me.m_dProductsAggregateAmount
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Double)
            Me.m_dProductsAggregateAmount = value
        End Set
    End Property

    Public Property PumpCanopyAmount() As Double
        <DebuggerStepThrough()> Get
            Return Me.m_dPumpCanopyAmount
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Double)
            Me.m_dPumpCanopyAmount = value
        End Set
    End Property

    Public Property SignAmount() As Double
        <DebuggerStepThrough()> Get
            Return Me.m_dSignAmount
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Double)
            Me.m_dSignAmount = value
        End Set
    End Property

    Public Property SpecialLicense() As String
        <DebuggerStepThrough()> Get
            Return Me.m_strSpecialLicense
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            Me.m_strSpecialLicense = value
        End Set
    End Property
    ''' <summary>
    ''' Alias of Area; it goes through that property to m_iAreaSqft.
    ''' </summary>
    Public Property SqFt() As Integer
        <DebuggerStepThrough()> Get
            Return Me.Area
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Integer)
            Me.Area = value
        End Set
    End Property
    Public Property YearsInBusiness() As Integer
        <DebuggerStepThrough()> Get
            Return Me.m_iYearsInBusiness
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Integer)
            Me.m_iYearsInBusiness = value
        End Set
    End Property
    ''' <summary>
    ''' Alias of YearsInBusiness, so setting either one changes both.
    ''' </summary>
    Public Property YearsOfExperience() As Integer
        <DebuggerStepThrough()> Get
            Return Me.YearsInBusiness
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Integer)
            Me.YearsInBusiness = value
        End Set
    End Property
    ''' <summary>
    ''' Auto-implemented and not set in the constructor, so it is Nothing until assigned. As a
    ''' declared public property it is still included in the GetChanges comparison.
    ''' </summary>
    Public Property SubType As String
End Class
