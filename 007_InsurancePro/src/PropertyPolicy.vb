' Describes a property insurance policy stored in tblPropertyPolicy. It adds form, construction,
' protection class, dwelling and contents amounts, usage and a second insured Person to InsPolicy.
' Clone gives the copy its own Insured and OtherInsured, while CloneToNew lets the base build the
' copy and then re-points OtherInsured at it. GetChanges takes the base's change list, appends
' differences in the properties declared here, and adds OtherInsured's own changes after a header
' entry.
Imports BusinessObjects
Imports PRISATRO.Utilities
Imports PRISATRO.Utilities.Database
<Database.ClassStorage("tblPropertyPolicy")> _
Public Class PropertyPolicy
    Inherits InsPolicy

    Private m_strForm As String = String.Empty
    Private m_dContentsAmount As Double = 0
    Private m_dDwellingAmount As Double = 0
    ''' <summary>
    ''' The default build year is eight years before the year of LocalTime.Date at construction.
    ''' </summary>
    Private m_iYearOfConstruction As Integer = LocalTime.Date.Year - 8
    Private m_strConstruction As String = String.Empty
    ''' <summary>
    ''' Protection class is kept as text and defaults to "10".
    ''' </summary>
    Private m_strProtectionClass As String = "10"
    Private m_eUsageType As UsageType = UsageType.Primary
    ''' <summary>
    ''' Created up front, so OtherInsured is not Nothing after construction; Clone, CloneToNew and
    ''' GetChanges all dereference it.
    ''' </summary>
    Private m_OtherInsured As New Person


    Public Shadows Function Clone() As PropertyPolicy
        ' MemberwiseClone is shallow. Both Person members are replaced with clones so edits to the
        ' copy's people do not reach the original, while other reference members stay shared.
        Dim oCloned As PropertyPolicy = DirectCast(MemberwiseClone(), PropertyPolicy)

        oCloned.Insured = Insured.Clone()
        oCloned.OtherInsured = OtherInsured.Clone()

        Return oCloned
    End Function

    Public Shadows Function Copy() As PropertyPolicy
        Return Clone()
    End Function

    Public Overrides Function CloneToNew() As InsPolicy
        ' The base produces the copy, which is cast back to PropertyPolicy. The copied
        ' OtherInsured has its link and record IDs set to 0 and its Policy pointed at pnew instead
        ' of the source policy.
        Dim pnew As PropertyPolicy = DirectCast(MyBase.CloneToNew(), PropertyPolicy)
        pnew.OtherInsured.PolicyLinkID = 0
        pnew.OtherInsured.Policy = pnew
        pnew.OtherInsured.RecordID = 0

        Return pnew
    End Function


    Public Overrides Function GetChanges(ByRef oPolicy As InsPolicy) As System.Collections.Generic.List(Of ListClasses.PropertyValueChange)
        Dim lstToReturn As New System.Collections.Generic.List(Of ListClasses.PropertyValueChange)

        ' A Nothing argument returns an empty list without consulting the base.
        If (oPolicy Is Nothing) Then Return lstToReturn

        ' The runtime types must match exactly, so even an instance of a derived type throws here.
        If (Not Me.[GetType]() Is oPolicy.[GetType]()) Then
            Throw New InvalidOperationException(String.Format("Unable to obtain changes for this instance. The Policy passed is of a different type ({0}) when a type of {1} was expected.", oPolicy.[GetType]().Name, Me.[GetType]().Name))
        End If

        ' Base-class changes come first in the list; this class's entries are appended after them.
        lstToReturn = MyBase.GetChanges(oPolicy)

        ' DeclaredOnly restricts the loop to properties declared in PropertyPolicy, so base
        ' properties are not compared a second time.
        Dim ArrPropertyInfos As System.Reflection.PropertyInfo() = GetType(PropertyPolicy).GetProperties(Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly)

        For Each pi As System.Reflection.PropertyInfo In ArrPropertyInfos

            Try
                Select Case pi.Name
                    Case "OtherInsured"
                        'Handled below

                    Case Else
                        If (Not pi.GetGetMethod() Is Nothing) Then
                            ' Example: DwellingAmount 100000 in oPolicy and 120000 in Me gives an
                            ' entry with OriginalValue 100000 and CurrentValue 120000. If a
                            ' comparison throws, it is logged below and that property is skipped.
                            If (pi.GetValue(Me, Nothing) <> pi.GetValue(oPolicy, Nothing)) Then
                                Dim changedProperty As New ListClasses.PropertyValueChange
                                changedProperty.PropertyName = pi.Name
                                changedProperty.OriginalValue = pi.GetValue(oPolicy, Nothing)
                                changedProperty.CurrentValue = pi.GetValue(Me, Nothing)
                                lstToReturn.Add(changedProperty)
                            End If
                        End If
                End Select
            Catch ex As Exception
                Logging.Log(ex.ToString())
            End Try

        Next

        'Other Insured changes
        Dim propOfOwner As New ListClasses.PropertyValueChange
        ' The header entry is added only when OtherInsured reports at least one change.
        propOfOwner.PropertyName = "* Other Insured changes ------------------------------------"

        ' The cast holds because the exact type check above has already passed.
        Dim listOwner As List(Of ListClasses.PropertyValueChange) = Me.OtherInsured.GetChanges(DirectCast(oPolicy, PropertyPolicy).OtherInsured)
        If (listOwner.Count > 0) Then
            lstToReturn.Add(propOfOwner)
            lstToReturn.AddRange(listOwner)
        End If
        listOwner.Clear()
        listOwner = Nothing

        Return lstToReturn

    End Function


    <PRISATRO.Utilities.Database.PropertyStorage(SqlDbType.VarChar, Size:=15)> _
    Public Overridable Property Form() As String
        <DebuggerStepThrough()> _
        Get
            Return m_strForm
        End Get
        <DebuggerStepThrough()> _
        Set(ByVal vNewValue As String)
            m_strForm = vNewValue
        End Set
    End Property

    <PRISATRO.Utilities.Database.PropertyStorage(SqlDbType.VarChar, Size:=25)> _
    Public Overridable Property Construction() As String
        <DebuggerStepThrough()> _
        Get
            Return m_strConstruction
        End Get
        <DebuggerStepThrough()> _
        Set(ByVal vNewValue As String)
            m_strConstruction = vNewValue
        End Set
    End Property

    <PRISATRO.Utilities.Database.PropertyStorage(SqlDbType.VarChar, Size:=25)> _
    Public Overridable Property ProtectionClass() As String
        <DebuggerStepThrough()> _
        Get
            Return m_strProtectionClass
        End Get
        <DebuggerStepThrough()> _
        Set(ByVal vNewValue As String)
            m_strProtectionClass = vNewValue
        End Set
    End Property

    <PRISATRO.Utilities.Database.PropertyStorage(SqlDbType.Int)> _
    Public Overridable Property DwellingAmount() As Double
        <DebuggerStepThrough()> _
        Get
            Return m_dDwellingAmount
        End Get
        <DebuggerStepThrough()> _
        Set(ByVal vNewValue As Double)
            m_dDwellingAmount = vNewValue
        End Set
    End Property

    <PRISATRO.Utilities.Database.PropertyStorage(SqlDbType.Int)> _
    Public Overridable Property ContentsAmount() As Double
        <DebuggerStepThrough()> _
        Get
            Return m_dContentsAmount
        End Get
        <DebuggerStepThrough()> _
        Set(ByVal vNewValue As Double)
            m_dContentsAmount = vNewValue
        End Set
    End Property


    ''' <summary>
    ''' The enum is stored as text of up to 20 characters, with EnumerationType naming UsageType for
    ''' conversion.
    ''' </summary>
    <Database.PropertyStorage(SqlDbType.VarChar, Size:=20, EnumerationType:=GetType(UsageType))> _
    Public Overridable Property UsageType() As UsageType
        <DebuggerStepThrough()> _
        Get
            Return m_eUsageType
        End Get
        <DebuggerStepThrough()> _
        Set(ByVal vNewValue As UsageType)
            m_eUsageType = vNewValue
        End Set
    End Property

    <PRISATRO.Utilities.Database.PropertyStorage(SqlDbType.Int)> _
    Public Overridable Property YearOfConstruction() As Integer
        <DebuggerStepThrough()> _
        Get
            Return m_iYearOfConstruction
        End Get
        <DebuggerStepThrough()> _
        Set(ByVal vNewValue As Integer)
            m_iYearOfConstruction = vNewValue
        End Set
    End Property


    ''' <summary>
    ''' The Person member is tagged with the Variant storage type.
    ''' </summary>
    <PRISATRO.Utilities.Database.PropertyStorage(SqlDbType.Variant)> _
    Public Overridable Property OtherInsured() As Person
        <DebuggerStepThrough()> _
        Get
            Return m_OtherInsured
        End Get
        <DebuggerStepThrough()> _
        Set(ByVal value As Person)
            m_OtherInsured = value
        End Set
    End Property
End Class
