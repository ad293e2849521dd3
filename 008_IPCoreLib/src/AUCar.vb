' Defines two record types, a car and a driver, that are serialized to XML and mapped to storage
' tables through class and property attributes. Both can copy themselves and report differences
' against another instance as a list of PropertyValueChange entries, built by reflecting over
' their public properties. The car links to a policy through PolicyLinkID, and its Use flags can
' force its deductible and limit strings to "None". The driver builds on Person's comparison and
' adds its own fields. It also compares its violation lists position by position, inserting marker
' entries for added, removed and changed violations.
Imports System
Imports System.Xml.Serialization
Imports PRISATRO.Utilities.Database
Imports PRISATRO.Utilities
Imports PRISATRO.Insurance.AU

''' <summary>
''' A car record keyed by RecordID, whose storage attributes map selected properties to the car
''' table; the deductible and limit strings are tied to the Use flags further down.
''' </summary>
<Serializable(), XmlType(TypeName:="AUCar", Namespace:="http://www.telvezo.com/data"), _
    XmlRoot(ElementName:="AUCar"), _
    ClassStorage("tblCar")> _
Public Class AUCar
    Inherits BaseStoredRecord
    ''' <summary>
    ''' Set only by Delete and the Deleted setter; nothing in this class acts on it, so marking a
    ''' car deleted leaves all its other values unchanged.
    ''' </summary>
    Dim m_bDeleted As Boolean = False

    Public Function Clone() As AUCar

        ' MemberwiseClone copies every field; all fields here are value types or strings, so the
        ' copy holds no mutable object shared with this instance.
        Return DirectCast(Me.MemberwiseClone, AUCar)

    End Function

    Public Function Copy() As AUCar

        ' Gives exactly the same result as Clone.
        Return Clone()

    End Function

    <DebuggerStepThrough()> _
    Public Sub Delete()

        m_bDeleted = True

    End Sub

    ''' <summary>
    ''' Compares every public instance property that has a getter, inherited ones included, between
    ''' this car as the current state and oCar as the original, and adds one entry per differing
    ''' property. A Nothing argument returns an empty list instead of failing, and oCar is only read
    ''' even though it is passed ByRef.
    ''' </summary>
    Public Overridable Function GetChanges(ByRef oCar As AUCar) As List(Of PropertyValueChange)
        Dim pChange As PropertyValueChange

        If oCar Is Nothing Then
            Return New List(Of PropertyValueChange)

        Else
            GetChanges = New List(Of PropertyValueChange)
        End If

        Dim pProperty As System.Reflection.PropertyInfo
        Dim pProperties As System.Reflection.PropertyInfo() = Me.GetType.GetProperties()

        For Each pProperty In pProperties
            ' Write-only properties have no getter and cannot be compared.
            If pProperty.GetGetMethod() Is Nothing Then
                'Skip this
            Else
                ' Values are compared as Object with late-bound <>, so CustomEquipValue 0.0 on
                ' oCar and 500.0 here yields one entry with OriginalValue 0.0 and CurrentValue
                ' 500.0.
                If pProperty.GetValue(Me, Nothing) <> pProperty.GetValue(oCar, Nothing) Then
                    pChange = New PropertyValueChange
                    pChange.PropertyName = pProperty.Name
                    pChange.OriginalValue = pProperty.GetValue(oCar, Nothing)
                    pChange.CurrentValue = pProperty.GetValue(Me, Nothing)
                    GetChanges.Add(pChange)

                End If
            End If
        Next

        pProperties = Nothing

        Return GetChanges

    End Function

#Region " Private Members "

    Private m_iPolicyLinkID As Integer = PRISATROConstants.InvalidNum
    Private m_recordID As Integer = PRISATROConstants.InvalidNum
    ''' <summary>
    ''' Computed once per instance from the local current date, so a car created in year Y starts at
    ''' Y - 2.
    ''' </summary>
    Private m_iYear As Integer = IPTime.LocalTime.Date.Year - 2
    Private m_strBodyType As String = String.Empty
    Private m_dCustomEquipValue As Double = 0.0R


#End Region

#Region " Public Accessors "

    Public Overridable Property Deleted() As Boolean
        <DebuggerStepThrough()> Get
            Return m_bDeleted
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Boolean)
            m_bDeleted = value
        End Set
    End Property

    ''' <summary>
    ''' CompDed and the three limit strings carry no PropertyStorage attribute, unlike Make, Model,
    ''' VIN and the keys; their backing fields default to "None".
    ''' </summary>
    Public Overridable Property CompDed() As String
        <DebuggerStepThrough()> Get
            Return m_strCompDed
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strCompDed = value
        End Set
    End Property

    Public Overridable Property CollDed() As String
        <DebuggerStepThrough()> Get
            Return m_strCollDed
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strCollDed = value
        End Set
    End Property

    Public Overridable Property RentalLimit() As String
        <DebuggerStepThrough()> Get
            Return m_strRentalLimit
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strRentalLimit = value
        End Set
    End Property

    Public Overridable Property TowingLimit() As String
        <DebuggerStepThrough()> Get
            Return m_strTowingLimit
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strTowingLimit = value
        End Set
    End Property

    ''' <summary>
    ''' This is the storage key field. It starts at PRISATROConstants.InvalidNum until a value is
    ''' assigned.
    ''' </summary>
    <PropertyStorage(System.Data.SqlDbType.Int, IsKeyField:=True)> Public Overrides Property RecordID() As Integer
        <DebuggerStepThrough()> Get
            Return m_recordID
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Integer)
            m_recordID = value
        End Set
    End Property

    ''' <summary>
    ''' This is a foreign key to an AUPolicy record and starts at PRISATROConstants.InvalidNum.
    ''' </summary>
    <PropertyStorage(System.Data.SqlDbType.Int, ForeignKeyClassType:=GetType(AUPolicy))> Public Overridable Property PolicyLinkID() As Integer
        <DebuggerStepThrough()> Get
            Return m_iPolicyLinkID
        End Get
        <DebuggerStepThrough()> Set(ByVal Value As Integer)
            m_iPolicyLinkID = Value
        End Set
    End Property

    <PropertyStorage(System.Data.SqlDbType.VarChar, Size:=25)> Public Overridable Property Make() As String
        <DebuggerStepThrough()> Get
            Return m_strMake
        End Get
        <DebuggerStepThrough()> Set(ByVal Value As String)
            m_strMake = Value
        End Set
    End Property

    <PropertyStorage(System.Data.SqlDbType.VarChar, Size:=25)> Public Overridable Property Model() As String
        <DebuggerStepThrough()> Get
            Return m_strModel
        End Get
        <DebuggerStepThrough()> Set(ByVal Value As String)
            m_strModel = Value
        End Set
    End Property

    <PropertyStorage(System.Data.SqlDbType.VarChar, Size:=17)> Public Overridable Property VIN() As String
        <DebuggerStepThrough()> Get
            Return m_strVIN
        End Get
        <DebuggerStepThrough()> Set(ByVal Value As String)
            m_strVIN = Value
        End Set
    End Property

    <PropertyStorage(System.Data.SqlDbType.Int)> Public Overridable Property Year() As Integer
        <DebuggerStepThrough()> Get
            Return m_iYear
        End Get
        <DebuggerStepThrough()> Set(ByVal Value As Integer)
            m_iYear = Value
        End Set
    End Property

    <PropertyStorage(System.Data.SqlDbType.VarChar, Size:=2)> Public Overridable Property BodyType() As String
        <DebuggerStepThrough()> Get
            Return m_strBodyType
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strBodyType = value
        End Set
    End Property

    <PropertyStorage(System.Data.SqlDbType.Int)> Public Overridable Property CustomEquipValue() As Double
        <DebuggerStepThrough()> Get
            Return m_dCustomEquipValue
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Double)
            m_dCustomEquipValue = value
        End Set
    End Property

    Dim m_UseRentalLimit As Boolean = True
    ''' <summary>
    ''' Setting this to False overwrites RentalLimit with "None", and setting it back to True does
    ''' not restore the earlier value. A later RentalLimit assignment is stored whatever the flag
    ''' holds, so the order in which the flag and the value are set decides the result.
    ''' </summary>
    Public Overridable Property UseRentalLimit() As Boolean
        Get
            Return m_UseRentalLimit
        End Get
        Set(ByVal value As Boolean)
            m_UseRentalLimit = value
            If m_UseRentalLimit = False Then m_strRentalLimit = "None"
        End Set
    End Property

    Dim m_UseTowingLimit As Boolean = True
    ''' <summary>
    ''' Same rule as UseRentalLimit, applied to TowingLimit.
    ''' </summary>
    Public Overridable Property UseTowingLimit() As Boolean
        Get
            Return m_UseTowingLimit
        End Get
        Set(ByVal value As Boolean)
            m_UseTowingLimit = value
            If m_UseTowingLimit = False Then m_strTowingLimit = "None"
        End Set
    End Property

    Dim m_UseCompDed As Boolean = True
    ''' <summary>
    ''' Same rule as UseRentalLimit, applied to CompDed.
    ''' </summary>
    Public Overridable Property UseCompDed() As Boolean
        Get
            Return m_UseCompDed
        End Get
        Set(ByVal value As Boolean)
            m_UseCompDed = value
            If m_UseCompDed = False Then m_strCompDed = "None"
        End Set
    End Property

    Dim m_UseCollDed As Boolean = True
    ''' <summary>
    ''' Same rule as UseRentalLimit, applied to CollDed.
    ''' </summary>
    Public Overridable Property UseCollDed() As Boolean
        Get
            Return m_UseCollDed
        End Get
        Set(ByVal value As Boolean)
            m_UseCollDed = value
            If m_UseCollDed = False Then m_strCollDed = "None"
        End Set
    End Property

#End Region

#Region " Auto Dealership Info Properties "
    ''' <summary>
    ''' The "None" defaults match the value the Use flags write when they are turned off.
    ''' </summary>
    Dim m_strCollDed As String = "None"
    Dim m_strMake As String = String.Empty
    Dim m_strModel As String = String.Empty
    Dim m_strRentalLimit As String = "None"
    Dim m_strTowingLimit As String = "None"
    Dim m_strVIN As String = String.Empty
    Dim m_strCompDed As String = "None"

#End Region

End Class


''' <summary>
''' A driver record extending Person and stored in the driver table, adding exclusion and SR22
''' details plus an in-memory list of Violation objects.
''' </summary>
<Serializable(), _
    ClassStorage("tblDriver"), _
    XmlRoot(ElementName:="AUDriver"), _
XmlType(TypeName:="AUDriver", Namespace:="http://www.telvezo.com/data")> _
Public Class AUDriver
    Inherits Person
    Public Function Clone() As AUDriver

        ' MemberwiseClone alone would leave the copy sharing this driver's violations list; a new
        ' list filled with each violation's Clone lets the copy's list be edited without touching
        ' this one.
        Dim oDriver = DirectCast(Me.MemberwiseClone(), AUDriver)
        oDriver.Violations = New List(Of Violation)

        For Each oViolation As Violation In Violations
            oDriver.Violations.Add(oViolation.Clone())
        Next

        Return oDriver

    End Function

    Public Function Copy() As AUDriver

        Return Clone()

    End Function

    ''' <summary>
    ''' Starts from MyBase.GetChanges for the Person-level comparison, then appends changes for
    ''' AUDriver's own properties and for each violation position; a Nothing argument returns an
    ''' empty list.
    ''' </summary>
    Public Overloads Function GetChanges(ByRef oDriver As AUDriver) As List(Of PropertyValueChange)

        If oDriver Is Nothing Then
            Return New List(Of PropertyValueChange)

        Else

            GetChanges = MyBase.GetChanges(oDriver)

        End If

        Dim pProperty As System.Reflection.PropertyInfo
        ' DeclaredOnly limits reflection to properties declared on AUDriver, leaving inherited
        ' ones to the base comparison above.
        Dim pProperties As System.Reflection.PropertyInfo() = Me.GetType.GetProperties(System.Reflection.BindingFlags.DeclaredOnly Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Instance)

        For Each pProperty In pProperties

            ' Violations is a list reference, so it is compared item by item below instead.
            ' NumOfViolations still passes through this loop, so a count difference also appears
            ' as its own change.
            Select Case pProperty.Name

                'Add all violation changes...
                Case "Violations"
                    'Skip these
                Case Else

                    If pProperty.GetGetMethod() IsNot Nothing Then

                        If pProperty.GetValue(Me, Nothing) <> pProperty.GetValue(oDriver, Nothing) Then
                            Dim pChange As New PropertyValueChange
                            pChange.PropertyName = pProperty.Name
                            pChange.OriginalValue = pProperty.GetValue(oDriver, Nothing)
                            pChange.CurrentValue = pProperty.GetValue(Me, Nothing)
                            GetChanges.Add(pChange)
                        End If

                    End If

            End Select
        Next

        pProperties = Nothing

        'Add violation changes...
        Dim pPropertyChange As New PropertyValueChange
        Dim violationChanges As New List(Of PropertyValueChange)
        ' maxCount is the highest index in the longer list. With 3 current and 2 original
        ' violations it is 2, so indexes 0 and 1 are compared and index 2 is reported as added.
        ' With both lists empty it is -1 and the loop does not run.
        Dim maxCount As Integer = Math.Max(Violations.Count - 1, oDriver.Violations.Count - 1)
        For i As Integer = 0 To maxCount
            ' Matching is by position only, so removing the first of three violations shows as
            ' changes at indexes 0 and 1 plus a removal at index 2.
            If i > Violations.Count - 1 Then
                'Violation has been removed
                pPropertyChange.PropertyName = "* Removed Violation"
                GetChanges.Add(pPropertyChange)
                ' Comparing a new default Violation against the removed one puts the removed
                ' values in OriginalValue and the defaults in CurrentValue.
                GetChanges.AddRange(New Violation().GetChanges(oDriver.Violations(i)))

            ElseIf i > oDriver.Violations.Count - 1 Then
                'Violation has been added
                pPropertyChange.PropertyName = "* Added Violation"
                GetChanges.Add(pPropertyChange)
                ' The reverse of the removal case: the added violation supplies CurrentValue and a
                ' default Violation supplies OriginalValue.
                GetChanges.AddRange(Violations(i).GetChanges(New Violation))

            Else
                'Do comparison
                violationChanges.Clear()
                violationChanges = Violations(i).GetChanges(oDriver.Violations(i))
                If violationChanges.Count > 0 Then
                    ' A difference only in RecordID, matched case-insensitively by name, is
                    ' ignored, so a violation that differs from its counterpart in nothing but its
                    ' key reports no change.
                    If (violationChanges.Count = 1) AndAlso (violationChanges(0).PropertyName.ToUpper = "RECORDID") Then
                        'Do nothing here
                    Else
                        'Add in the violation changes
                        pPropertyChange.PropertyName = "* Violation Change"
                        GetChanges.Add(pPropertyChange)
                        GetChanges.AddRange(violationChanges)

                    End If
                End If
            End If
        Next

        ' The list accumulated in the function-name variable GetChanges is returned implicitly at
        ' End Function.
        violationChanges.Clear()
        violationChanges = Nothing

    End Function


#Region " Private Members "

    Private m_bExcluded As Boolean = False
    Private m_bSR22 As Boolean = False
    ''' <summary>
    ''' SR22Date defaults to the local date at construction time, and SR22Reason defaults to "No
    ''' Insurance".
    ''' </summary>
    Private m_dtSR22Date As Date = IPTime.LocalTime.Date
    Private m_strSR22CaseNumber As String = String.Empty
    Private m_strSR22Reason As String = "No Insurance"
    Private m_strSR22State As String = String.Empty
    ''' <summary>
    ''' Starts as an empty list. NumOfViolations, Clone and GetChanges all read Count or iterate
    ''' this list, so it must stay non-Nothing, including after a Violations assignment.
    ''' </summary>
    Private m_lstViolations As List(Of Violation) = New List(Of Violation)
    Private m_strScope As String = String.Empty

#End Region

#Region " Public Accessors "
    <PropertyStorage(SqlDbType.Bit)> Public Overridable Property Excluded() As Boolean
        <DebuggerStepThrough()> Get
            Return Me.m_bExcluded
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Boolean)
            Me.m_bExcluded = value
        End Set
    End Property

    <PropertyStorage(SqlDbType.Bit)> Public Overridable Property SR22() As Boolean
        <DebuggerStepThrough()> Get
            Return Me.m_bSR22
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Boolean)
            Me.m_bSR22 = value
        End Set
    End Property

    <PropertyStorage(SqlDbType.VarChar, Size:=25)> Public Overridable Property SR22CaseNumber() As String
        <DebuggerStepThrough()> Get
            Return Me.m_strSR22CaseNumber
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            Me.m_strSR22CaseNumber = value
        End Set
    End Property

    <PropertyStorage(SqlDbType.DateTime)> Public Overridable Property SR22Date() As Date
        <DebuggerStepThrough()> Get
            Return Me.m_dtSR22Date
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Date)
            Me.m_dtSR22Date = value
        End Set
    End Property

    <PropertyStorage(SqlDbType.VarChar, Size:=25)> Public Overridable Property SR22Reason() As String
        <DebuggerStepThrough()> Get
            Return Me.m_strSR22Reason
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            Me.m_strSR22Reason = value
        End Set
    End Property

    <PropertyStorage(SqlDbType.VarChar, Size:=25)> Public Overridable Property SR22State() As String
        <DebuggerStepThrough()> Get
            Return Me.m_strSR22State
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            Me.m_strSR22State = value
        End Set
    End Property

    Public Overridable ReadOnly Property NumOfViolations() As Integer
        <DebuggerStepThrough()> Get
            Return Me.m_lstViolations.Count
        End Get
    End Property

    Public Overridable Property Violations() As List(Of Violation)
        <DebuggerStepThrough()> Get
            Return Me.m_lstViolations
        End Get
        <DebuggerStepThrough()> Set(ByVal value As List(Of Violation))
            Me.m_lstViolations = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike the other accessors, this property is neither Overridable nor storage-attributed, yet
    ''' as a public declared property it is still compared in GetChanges.
    ''' </summary>
    Public Property Scope() As String
        Get
            Return m_strScope
        End Get
        Set(ByVal value As String)
            m_strScope = value
        End Set
    End Property


#End Region

End Class
