Imports PRISATRO.Utilities.Database
''' <summary>
''' Represents a Commercial General Liability policy
''' </summary>
<Serializable()>
<System.Xml.Serialization.XmlType(TypeName:="CGLPolicy", Namespace:="http://www.policydata.example/data", AnonymousType:=False)>
<System.Xml.Serialization.XmlRoot(ElementName:="CGLPolicy")>
<ClassStorage("tblCGLPolicy")>
Public Class CGLPolicy
    Inherits PropertyPolicy

    Private m_dAnnualReceipts As Double = 0.0
    Private m_dEachOccurrence As Double = 0.0
    Private m_dFireDamageLimit As Double = 0.0
    Private m_dGenAggregateAmount As Double = 0.0
    Private m_dMedPayLimit As Double = 0.0
    Private m_dPersonalAdvertisingInjuryLimit As Double = 0.0
    Private m_dProductsAggregateAmount As Double = 0.0
    Private m_strBusinessType As String = String.Empty


    ''' <summary>
    ''' Clone the current CGL Policy
    ''' </summary>
    ''' <returns>The cloned CGL Policy</returns>
    ''' <remarks></remarks>
    Public Function Clone() As CGLPolicy
        ' MemberwiseClone is shallow. Every reference-type member of the copy still points at the
        ' original's objects, except Insured, which is replaced on the next line. This throws if
        ' Insured is Nothing.
        Dim p As CGLPolicy = MyBase.MemberwiseClone
        'Copy the Insured
        p.Insured = Insured.Clone()
        Return p
    End Function

    ''' <summary>
    ''' Copy the policy, returns a clone of itself
    ''' </summary>
    ''' <returns>The cloned CGL Policy</returns>
    ''' <remarks></remarks>
    Public Function Copy() As CGLPolicy
        ' Copy follows the same shallow-copy rules as Clone.
        Return Clone()
    End Function

    ''' <summary>
    ''' Compare the current with the passed instance to see what differs.
    ''' </summary>
    ''' <param name="oPolicy">The Policy to compare the current instance with</param>
    ''' <returns>A list of changed properties or an empty list if no change</returns>
    ''' <remarks></remarks>
    Public Overrides Function GetChanges(ByRef oPolicy As InsPolicy) As List(Of PropertyValueChange)
        ' A missing policy counts as no changes, not as an error.
        If oPolicy Is Nothing Then Return New List(Of PropertyValueChange)

        'If they're not the same type of policy then throw an exception
        If Not Me.GetType Is oPolicy.GetType Then
            ' Types must match exactly, so a subclass instance compared with a CGLPolicy, or the
            ' reverse, throws here instead of comparing the properties they share.
            Throw New InvalidOperationException(String.Format("Unable to obtain changes for this instance. The Policy passed is of a different type ({0}) when a type of {1} was expected.", oPolicy.GetType.Name, Me.GetType.Name))
        End If

        'Obtain the property change list from the base class first
        Dim lstChanges As List(Of PropertyValueChange) = MyBase.GetChanges(oPolicy)

        'Now, let's check extended properties
        Dim oVehPropsInfo() As Reflection.PropertyInfo = Me.GetType.GetProperties(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.DeclaredOnly Or Reflection.BindingFlags.Public)
        Dim strPropertyName As String
        ' DeclaredOnly limits the scan to properties declared on CGLPolicy. Inherited ones are
        ' already in the base result and are not reported twice. Values are compared as Object
        ' with late binding, so the Double limits compare numerically and BusinessType by string
        ' value. A parameterized property added to this class would make GetValue with no index
        ' throw.
        For Each pInfo In oVehPropsInfo
            strPropertyName = pInfo.Name

            'we have a public readable property (because GetGetMethod returns a 'object getter' 
            'for a public readable prop); get the current value and
            'compare to the OOB value
            If pInfo.GetGetMethod IsNot Nothing AndAlso _
                pInfo.GetValue(Me, Nothing) <> pInfo.GetValue(oPolicy, Nothing) Then
                ' OriginalValue is read from the passed policy and CurrentValue from this
                ' instance.
                Dim c As PropertyValueChange = New PropertyValueChange
                c.PropertyName = pInfo.Name
                c.OriginalValue = pInfo.GetValue(oPolicy, Nothing)
                c.CurrentValue = pInfo.GetValue(Me, Nothing)
                lstChanges.Add(c)
            End If
        Next

        'done
        oVehPropsInfo = Nothing
        Return lstChanges
    End Function

    Public Overloads Property AnnualReceipts() As Double
        <DebuggerStepThrough()> Get
            Return m_dAnnualReceipts
        End Get
        <DebuggerStepThrough()> Set(ByVal Value As Double)
            m_dAnnualReceipts = Value
        End Set
    End Property

    Public Overloads Property BusinessType() As String
        <DebuggerStepThrough()> Get
            Return m_strBusinessType
        End Get
        <DebuggerStepThrough()> Set(ByVal Value As String)
            m_strBusinessType = Value
        End Set
    End Property

    Public Overloads Property EachOccurrenceAmount() As Double
        <DebuggerStepThrough()> Get
            Return m_dEachOccurrence
        End Get
        <DebuggerStepThrough()> Set(ByVal Value As Double)
            m_dEachOccurrence = Value
        End Set
    End Property

    Public Overloads Property FireDamageLimit() As Double
        <DebuggerStepThrough()> Get
            Return m_dFireDamageLimit
        End Get
        <DebuggerStepThrough()> Set(ByVal Value As Double)
            m_dFireDamageLimit = Value
        End Set
    End Property

    Public Overloads Property GenAggregateAmount() As Double
        <DebuggerStepThrough()> Get
            Return m_dGenAggregateAmount
        End Get
        <DebuggerStepThrough()> Set(ByVal Value As Double)
            m_dGenAggregateAmount = Value
        End Set
    End Property

    Public Overloads Property MedPayLimit() As Double
        <DebuggerStepThrough()> Get
            Return m_dMedPayLimit
        End Get
        <DebuggerStepThrough()> Set(ByVal Value As Double)
            m_dMedPayLimit = Value
        End Set
    End Property

    Public Overloads Property PersonalAdvertisingInjuryLimit() As Double
        <DebuggerStepThrough()> Get
            Return m_dPersonalAdvertisingInjuryLimit
        End Get
        <DebuggerStepThrough()> Set(ByVal Value As Double)
            m_dPersonalAdvertisingInjuryLimit = Value
        End Set
    End Property

    Public Overloads Property ProductsAggregateAmount() As Double
        <DebuggerStepThrough()> Get
            Return m_dProductsAggregateAmount
        End Get
        <DebuggerStepThrough()> Set(ByVal Value As Double)
            m_dProductsAggregateAmount = Value
        End Set
    End Property
End Class
