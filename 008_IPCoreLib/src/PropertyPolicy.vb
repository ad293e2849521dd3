' Models a property insurance policy as an InsPolicy subtype whose dwelling, contents,
' construction and occupancy details carry storage and XML mapping attributes. Besides the
' properties it adds a copy routine and a change report. GetChanges first lets the base class list
' differences in inherited properties, then compares the properties declared here by reflection,
' and last appends the co-insured person's own differences under a header row. The result is one
' list ordered from base, to this class, to the nested person.
Imports System.Reflection
Imports System.Xml.Serialization
Imports PRISATRO.Utilities

<Serializable>
<PRISATRO.Utilities.Database.ClassStorage("tblPropertyPolicy")>
<XmlType(AnonymousType:=False, Namespace:="http://www.coredata.example/data", TypeName:="PropertyPolicy")>
<XmlRoot("PropertyPolicy")>
Public Class PropertyPolicy
    Inherits InsPolicy

#Region " Private Members "
    Private m_dContentsAmount As Double = 0
    Private m_dDwellingAmount As Double = 0
    ''' <summary>
    ''' Defaults to eight years before the current local year, computed when each instance is
    ''' created.
    ''' </summary>
    Private m_iYearOfConstruction As Integer = IPTime.LocalTime.Date.Year - 8
    Private m_strConstruction As String = String.Empty
    Private m_strForm As String = String.Empty
    Private m_strProtectionClass As String = "10"
    Private m_eUsageType As UsageType = IPCoreLib.UsageType.Primary
    ''' <summary>
    ''' Every instance starts with its own Person, so OtherInsured is non-Nothing unless a caller
    ''' assigns Nothing; Clone and GetChanges both dereference it.
    ''' </summary>
    Private m_OtherInsured As New Person
#End Region

#Region " Public Functions "
    Public Function Clone() As PropertyPolicy
        ' MemberwiseClone copies field references, so without the next two assignments the clone
        ' and the original would share the same Insured and OtherInsured objects; both must be
        ' non-Nothing or the calls throw.
        Dim oClone As PropertyPolicy = CType(MemberwiseClone(), PropertyPolicy)
        ' Deep copy mutable parts
        oClone.Insured = Insured.Clone()
        oClone.OtherInsured = OtherInsured.Clone()

        Return oClone
    End Function

    Public Function Copy() As PropertyPolicy
        Return Me.Clone()
    End Function

    Public Overrides Function GetChanges(ByRef oPolicy As InsPolicy) As List(Of PropertyValueChange)
        ' A missing comparison target yields an empty list rather than an exception.
        If oPolicy Is Nothing Then Return New List(Of PropertyValueChange)

        ' The runtime types must match exactly, so a subclass instance passed here is rejected
        ' too; this check is also what lets the later cast to PropertyPolicy succeed.
        If Not (Me.GetType Is oPolicy.GetType) Then
            Throw New InvalidOperationException(String.Format("Unable to obtain changes for this instance. The Policy passed is of a different type ({0}) " _
                                                              + "when a type of {1} was expected.", oPolicy.GetType.Name, Me.GetType.Name))
        End If

        ' Differences in inherited properties come from the base class first, so they lead the
        ' list.
        Dim aoChanges As List(Of PropertyValueChange) = MyBase.GetChanges(oPolicy)
        Dim oChangeItem As PropertyValueChange

        ' Review my own public properties and save off any that don't match.
        For Each oPropInfo As PropertyInfo In GetType(PropertyPolicy).GetProperties(BindingFlags.DeclaredOnly Or
                                                                                            BindingFlags.Public Or
                                                                                            BindingFlags.Instance)
            ' The loop walks only properties declared on PropertyPolicy itself, even when Me is a
            ' derived type, leaving inherited ones to the base call; OtherInsured is skipped here
            ' and reported through Person.GetChanges after the loop.
            Select Case oPropInfo.Name
                Case "OtherInsured"
                    'do nothing
                Case Else
                    If Not (oPropInfo.GetGetMethod Is Nothing) Then ' This is a public get enabled thing. 
                        ' Example: if the passed policy has ContentsAmount 5000 and this one 7500,
                        ' an entry is added with OriginalValue 5000 and CurrentValue 7500; the
                        ' argument is always treated as the original.
                        If (oPropInfo.GetValue(Me, Nothing) <> oPropInfo.GetValue(oPolicy, Nothing)) Then ' Values don't match
                            oChangeItem = New PropertyValueChange()
                            With oChangeItem
                                .PropertyName = oPropInfo.Name
                                .OriginalValue = oPropInfo.GetValue(oPolicy, Nothing)
                                .CurrentValue = oPropInfo.GetValue(Me, Nothing)
                            End With

                            aoChanges.Add(oChangeItem)
                        End If
                    End If

            End Select

        Next

        ' Now, consider the Other Insured
        Dim aoOtherInsuredChanges As List(Of PropertyValueChange)
        ' The header row carries only a name and marks where the nested person's entries begin.
        Dim oHeaderItem As New PropertyValueChange() With {.PropertyName = "* Other Insured changes ------------------------------------"}

        aoOtherInsuredChanges = OtherInsured.GetChanges(CType(oPolicy, PropertyPolicy).OtherInsured)
        ' The header is added only when the co-insured has differences, so an unchanged co-insured
        ' leaves no rows in the list.
        If aoOtherInsuredChanges.Count > 0 Then
            aoChanges.Add(oHeaderItem)
            aoChanges.AddRange(aoOtherInsuredChanges)
        End If
        ' AddRange has already copied the entries into aoChanges, so clearing this temporary list
        ' does not remove them from the result.
        aoOtherInsuredChanges.Clear()
        aoOtherInsuredChanges = Nothing
        Return aoChanges
    End Function
#End Region

#Region " Properties "

    ''' <summary>
    ''' PropertyStorage gives the SQL type and size used when this property is stored; Form is
    ''' limited to 15 characters.
    ''' </summary>
    <Database.PropertyStorage(SqlDbType.VarChar, Size:=15)>
    Public Overridable Property Form() As String
        <DebuggerStepThrough()>
        Get
            Return m_strForm
        End Get
        <DebuggerStepThrough()>
        Set(ByVal value As String)
            m_strForm = value
        End Set
    End Property

    <Database.PropertyStorage(SqlDbType.VarChar, Size:=25)>
    Public Overridable Property Construction() As String
        <DebuggerStepThrough()>
        Get
            Return m_strConstruction
        End Get
        <DebuggerStepThrough()>
        Set(ByVal value As String)
            m_strConstruction = value
        End Set
    End Property

    <Database.PropertyStorage(SqlDbType.VarChar, Size:=25)>
    Public Overridable Property ProtectionClass() As String
        <DebuggerStepThrough()>
        Get
            Return m_strProtectionClass
        End Get
        <DebuggerStepThrough()>
        Set(ByVal value As String)
            m_strProtectionClass = value
        End Set
    End Property

    <Database.PropertyStorage(SqlDbType.Int)>
    Public Overridable Property DwellingAmount() As Double
        <DebuggerStepThrough()>
        Get
            Return m_dDwellingAmount
        End Get
        <DebuggerStepThrough()>
        Set(ByVal value As Double)
            m_dDwellingAmount = value
        End Set
    End Property

    <Database.PropertyStorage(SqlDbType.Int)>
    Public Overridable Property ContentsAmount() As Double
        <DebuggerStepThrough()>
        Get
            Return m_dContentsAmount
        End Get
        <DebuggerStepThrough()>
        Set(ByVal value As Double)
            m_dContentsAmount = value
        End Set
    End Property

    <Database.PropertyStorage(SqlDbType.VarChar, Size:=20, EnumerationType:=GetType(UsageType))>
    Public Overridable Property UsageType() As UsageType
        <DebuggerStepThrough()>
        Get
            Return m_eUsageType
        End Get
        <DebuggerStepThrough()>
        Set(ByVal value As UsageType)
            m_eUsageType = value
        End Set
    End Property

    <Database.PropertyStorage(SqlDbType.Int)>
    Public Overridable Property YearOfConstruction() As Integer
        <DebuggerStepThrough()>
        Get
            Return m_iYearOfConstruction
        End Get
        <DebuggerStepThrough()>
        Set(ByVal value As Integer)
            m_iYearOfConstruction = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this replaces the Person that Clone and GetChanges read; assigning Nothing makes
    ''' both of them throw.
    ''' </summary>
    <Database.PropertyStorage(SqlDbType.Variant)>
    Public Overridable Property OtherInsured() As Person
        <DebuggerStepThrough()>
        Get
            Return m_OtherInsured
        End Get
        <DebuggerStepThrough()>
        Set(ByVal value As Person)
            m_OtherInsured = value
        End Set
    End Property
#End Region

End Class
