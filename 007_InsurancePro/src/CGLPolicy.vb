Imports PRISATRO.Utilities.Database

<ClassStorage("tblCGLPolicy")> Public Class CGLPolicy : Inherits PropertyPolicy
#Region " Private Fields "
    Private m_dAnnualReceipts As Double = 0
    Private m_dEachOccurrence As Double = 0
    Private m_dFireDamageLimit As Double = 0
    Private m_dGenAggregateAmount As Double = 0
    Private m_dMedPayLimit As Double = 0
    Private m_dPersonalAdvertisingInjuryLimit As Double = 0
    Private m_dProductsAggregateAmount As Double = 0

    Private m_strBusinessType As String = String.Empty
#End Region

    ''' <summary>
    ''' Makes a copy of the current instance and returns it as a new object.
    ''' </summary>
    Public Function Clone() As CGLPolicy

        ' MemberwiseClone copies only references, so Insured is replaced with its own Clone to
        ' keep the copy from pointing at the same Insured object. Double and String fields need no
        ' extra step.
        Dim oNew As CGLPolicy = MemberwiseClone()
        oNew.Insured = Insured.Clone
        ' -1 marks the copy as a new unsaved policy rather than the stored record it came from.
        oNew.AgencyBuzzPolicyID = -1
        Return oNew
    End Function

    ''' <summary>
    ''' Same as Clone, so the copy also gets the reset ID and its own Insured.
    ''' </summary>
    Public Function Copy() As CGLPolicy
        Return Clone()
    End Function

#Region " Methods "
    Public Overrides Function GetChanges(ByRef oPolicy As InsPolicy) As System.Collections.Generic.List(Of ListClasses.PropertyValueChange)
        ' With no policy to compare against, the result is an empty list, not even the base-class
        ' changes.
        If oPolicy Is Nothing Then Return New List(Of ListClasses.PropertyValueChange)

        ' Both objects must be exactly the same type. Reflected properties of this class are read
        ' from oPolicy, and a base or derived type is rejected.
        If Not Me.GetType() Is oPolicy.GetType Then
            Throw New InvalidOperationException(String.Format("Unable to obtain changes for this instance. The Policy passed is of a different type ({0}) when a type of {1} was expected.", oPolicy.GetType.Name, Me.GetType.Name))
        End If

        Dim lstChanges As List(Of ListClasses.PropertyValueChange) = MyBase.GetChanges(oPolicy)

        ' DeclaredOnly limits this loop to the CGL-specific properties. Inherited ones are already
        ' compared by MyBase.GetChanges.
        Dim pList As System.Reflection.PropertyInfo() = Me.GetType().GetProperties(System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.DeclaredOnly)
        For Each p As System.Reflection.PropertyInfo In pList
            Try
                Dim strName As String = p.Name
                If Not p.GetGetMethod() Is Nothing Then
                    If p.GetValue(Me, Nothing) <> p.GetValue(oPolicy, Nothing) Then
                        Dim oChange As New ListClasses.PropertyValueChange
                        oChange.PropertyName = p.Name
                        ' oPolicy is treated as the earlier state and Me as the current one.
                        oChange.OriginalValue = p.GetValue(oPolicy, Nothing)
                        oChange.CurrentValue = p.GetValue(Me, Nothing)
                        lstChanges.Add(oChange)
                    End If
                End If

            Catch ex As Exception
                Logging.Log(ex.ToString)
            End Try
        Next
        pList = Nothing

        Return lstChanges
    End Function
#End Region

#Region " Properties "

#Region " General "
    ''' <summary>
    ''' Gets or sets the type of business for the insured.
    ''' </summary>
    Public Property BusinessType As String
        Get
            Return m_strBusinessType
        End Get
        Set(value As String)
            m_strBusinessType = value

        End Set
    End Property

#End Region

#Region " Liability "
    ''' <summary>
    ''' Gets or sets the annual receipts on Liability Policy.
    ''' </summary>
    Public Property AnnualReceipts As Double
        Get
            Return m_dAnnualReceipts
        End Get
        Set(value As Double)
            m_dAnnualReceipts = value

        End Set
    End Property

    Public Property EachOccurrenceAmount As Double
        Get
            Return m_dEachOccurrence
        End Get
        Set(value As Double)
            m_dEachOccurrence = value

        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the amount of the fire damage limit.
    ''' </summary>
    Public Property FireDamageLimit As Double
        Get
            Return m_dFireDamageLimit
        End Get
        Set(value As Double)
            m_dFireDamageLimit = value

        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the amount of the general aggregate amount limit.
    ''' </summary>
    Public Property GenAggregateAmount As Double
        Get
            Return m_dGenAggregateAmount
        End Get
        Set(value As Double)
            m_dGenAggregateAmount = value

        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the amount of the med pay limit.
    ''' </summary>
    Public Property MedPayLimit As Double
        Get
            Return m_dMedPayLimit
        End Get
        Set(value As Double)
            m_dMedPayLimit = value

        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the amount of the personal and advertising injury limit.
    ''' </summary>
    Public Property PersonalAdvertisingInjuryLimit As Double
        Get
            Return m_dPersonalAdvertisingInjuryLimit
        End Get
        Set(value As Double)
            m_dPersonalAdvertisingInjuryLimit = value

        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the amount of the products aggregate amount limit.
    ''' </summary>
    Public Property ProductsAggregateAmount As Double
        Get
            Return m_dProductsAggregateAmount
        End Get
        Set(value As Double)
            m_dProductsAggregateAmount = value

        End Set
    End Property
#End Region

#End Region

End Class
