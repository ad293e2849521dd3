''' <summary>
''' Extends PropertyPolicy with home details such as make, model, park name, siding, skirting and
''' tie-down, plus deductible, flood, liability, replacement-cost and theft amounts. A new instance
''' starts with a 12-month term and can clone itself into a copy whose AgencyBuzzPolicyID is zero.
''' GetChanges first takes the base class's differences and then adds differences in the properties
''' declared on this type, found by reflection. Value and YearBuilt store nothing of their own; they
''' read and write the inherited DwellingAmount and YearOfConstruction.
''' </summary>
Public Class MHPolicy
    Inherits PropertyPolicy
    ''' <summary>
    ''' Term, TermDuration and the PolicyTerm text are set together so all three describe the same
    ''' 12-month term.
    ''' </summary>
    Public Sub New()
        Term = 12
        TermDuration = Global.PRISATRO.Utilities.Duration.Months
        PolicyTerm = "12 Months"
    End Sub

    ''' <summary>
    ''' MemberwiseClone copies fields shallowly, so Insured and OtherInsured are cloned separately;
    ''' edits to the copy's insured parties then do not reach this instance. Any other
    ''' reference-typed fields stay shared between the two objects.
    ''' </summary>
    Public Function Clone() As MHPolicy
        Dim m As MHPolicy = CType(MemberwiseClone(), MHPolicy)
        ' Insured and OtherInsured must not be Nothing here, because Clone is called on each of
        ' them directly.
        m.Insured = Insured.Clone()
        m.OtherInsured = OtherInsured.Clone()

        'new policy
        m.AgencyBuzzPolicyID = 0

        Return m
    End Function
    ''' <summary>
    ''' Delegates to Clone, so a copy also gets its own Insured and OtherInsured and a zero
    ''' AgencyBuzzPolicyID.
    ''' </summary>
    Public Function Copy() As MHPolicy
        Return Clone()
    End Function

#Region "Declarations"

    Private m_bInsideCityLimits As Boolean = False
    Private m_dDeductible As Double = 0
    Private m_dFloodLimit As Double = 0
    Private m_dLiabilityLimit As Double = 0
    Private m_dAdjacentStructureAmount As Double = 0
    Private m_dReplacementCost As Double = 0
    Private m_dTheftAmount As Double = 0
    Private m_strFirePlace As String = String.Empty
    Private m_strMake As String = String.Empty
    Private m_strLengthWidth As String = String.Empty
    Private m_strModel As String = String.Empty
    Private m_strParkName As String = String.Empty
    Private m_strSkirted As String = String.Empty
    Private m_strTiedDown As String = String.Empty
    Private m_strTypeOfSiding As String = String.Empty

#End Region

    ''' <summary>
    ''' Compares properties of this Policy classes instance against the same properties of an external instance.
    ''' </summary>
    ''' <param name="oPolicy">instance of Policy to be compared against this instance.</param>
    ''' <returns>List of PropertyValueChanges representing properties that have difference values.</returns>
    Public Overrides Function GetChanges(ByRef oPolicy As InsPolicy) As List(Of ListClasses.PropertyValueChange)
        ' A null comparand yields an empty list rather than an error, and the base comparison is
        ' skipped as well.
        If oPolicy Is Nothing Then Return New List(Of ListClasses.PropertyValueChange)

        ' Requires an exact runtime type match, so passing even a subclass of MHPolicy throws.
        If Not Me.GetType Is oPolicy.GetType Then
            Throw New InvalidOperationException(String.Format("Unable to obtain changes for this instance. The Policy passed is of a different type ({0}) when a type of {1} was expected.", oPolicy.GetType.Name, Me.GetType.Name))
        End If

        ' Base-class differences come first. The loop below appends only properties declared on
        ' the runtime type itself, because DeclaredOnly excludes inherited ones.
        Dim result As List(Of ListClasses.PropertyValueChange) = MyBase.GetChanges(oPolicy)

        Dim local_props As System.Reflection.PropertyInfo() = Me.GetType.GetProperties(System.Reflection.BindingFlags.DeclaredOnly Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public)
        For Each p As System.Reflection.PropertyInfo In local_props
            Try
                Dim pname As String = p.Name
                If p.GetGetMethod IsNot Nothing Then
                    ' oPolicy is treated as the original. For example, Make "A" here and "B" on
                    ' oPolicy records OriginalValue B and CurrentValue A.
                    If p.GetValue(Me, Nothing) <> p.GetValue(oPolicy, Nothing) Then
                        Dim change As ListClasses.PropertyValueChange
                        change = New ListClasses.PropertyValueChange
                        change.PropertyName = p.Name
                        change.OriginalValue = p.GetValue(oPolicy, Nothing)
                        change.CurrentValue = p.GetValue(Me, Nothing)

                        result.Add(change)
                    End If
                End If
            Catch ex As Exception
                Logging.Log(ex.ToString)
            End Try
        Next
        local_props = Nothing

        Return result
    End Function

#Region "Properties"

    Public Overridable Property AdjacentStructureAmount() As Double
        Get
            Return m_dAdjacentStructureAmount
        End Get
        Set(ByVal value As Double)
            m_dAdjacentStructureAmount = value
        End Set
    End Property

    Public Overridable Property Deductible() As Double
        Get
            Return m_dDeductible
        End Get
        Set(ByVal value As Double)
            m_dDeductible = value
        End Set
    End Property

    Public Overridable Property FirePlace() As String
        Get
            Return m_strFirePlace
        End Get
        Set(ByVal value As String)
            m_strFirePlace = value
        End Set
    End Property

    Public Overridable Property FloodLimit() As Double
        Get
            Return m_dFloodLimit
        End Get
        Set(ByVal value As Double)
            m_dFloodLimit = value
        End Set
    End Property

    Public Overridable Property InsideCityLimits() As Boolean
        Get
            Return m_bInsideCityLimits
        End Get
        Set(ByVal value As Boolean)
            m_bInsideCityLimits = value
        End Set
    End Property

    Public Overridable Property LengthWidth() As String
        Get
            Return m_strLengthWidth
        End Get
        Set(ByVal value As String)
            m_strLengthWidth = value
        End Set
    End Property

    Public Overridable Property LiabLimit() As Double
        Get
            Return m_dLiabilityLimit
        End Get
        Set(ByVal value As Double)
            m_dLiabilityLimit = value
        End Set
    End Property

    Public Overridable Property Make() As String
        Get
            Return m_strMake
        End Get
        Set(ByVal value As String)
            m_strMake = value
        End Set
    End Property

    Public Overridable Property Model() As String
        Get
            Return m_strModel
        End Get
        Set(ByVal value As String)
            m_strModel = value
        End Set
    End Property

    Public Overridable Property ParkName() As String
        Get
            Return m_strParkName
        End Get
        Set(ByVal value As String)
            m_strParkName = value
        End Set
    End Property

    Public Overridable Property ReplacementCostAmount() As Double
        Get
            Return m_dReplacementCost
        End Get
        Set(ByVal value As Double)
            m_dReplacementCost = value
        End Set
    End Property

    Public Overridable Property Skirted() As String
        Get
            Return m_strSkirted
        End Get
        Set(ByVal value As String)
            m_strSkirted = value
        End Set
    End Property

    Public Overridable Property TheftAmount() As Double
        Get
            Return m_dTheftAmount
        End Get
        Set(ByVal value As Double)
            m_dTheftAmount = value
        End Set
    End Property

    Public Overridable Property TiedDown() As String
        Get
            Return m_strTiedDown
        End Get
        Set(ByVal value As String)
            m_strTiedDown = value
        End Set
    End Property

    Public Overridable Property TypeOfSiding() As String
        Get
            Return m_strTypeOfSiding
        End Get
        Set(ByVal value As String)
            m_strTypeOfSiding = value
        End Set
    End Property

    ''' <summary>
    ''' Reads and writes the inherited DwellingAmount with no field of its own. Because it is
    ''' declared on this type, the GetChanges loop also compares it.
    ''' </summary>
    Public Property Value() As Double
        Get
            Return Me.DwellingAmount
        End Get
        Set(ByVal value As Double)
            Me.DwellingAmount = value
        End Set
    End Property

    ''' <summary>
    ''' Reads and writes the inherited YearOfConstruction, so both names always show the same value.
    ''' </summary>
    Public Property YearBuilt() As Integer
        Get
            Return YearOfConstruction
        End Get
        Set(ByVal value As Integer)
            YearOfConstruction = value
        End Set
    End Property


#End Region

End Class 'of class MHPolicy
