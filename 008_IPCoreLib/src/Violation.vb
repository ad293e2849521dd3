' Holds one violation record mapped to tblViolation and to XML, tied to a driver and a policy
' through two link IDs that default to PRISATROConstants.InvalidNum until set. Deletion only sets
' a flag through Delete. Clone and GetChanges follow the same pattern as the policy classes: a
' memberwise copy, and a reflection pass that lists every readable public property whose value
' differs from another instance. A small ViolationCode type pairs a number with two descriptions.
Imports System.Reflection
Imports PRISATRO.Utilities
Imports System.Xml.Serialization

<Serializable()>
<PRISATRO.Utilities.Database.ClassStorage("tblViolation")>
<XmlType(AnonymousType:=False, Namespace:="http://www.coredata.example/data", TypeName:="Violation")>
<XmlRoot("Violation")>
Public Class Violation
    Inherits PRISATRO.Utilities.Database.BaseStoredRecord

    ' Private Members
    Private m_bDeleted As Boolean = False
    Private m_dtViolationDate As DateTime = IPTime.LocalTime.Date
    ''' <summary>
    ''' Both link IDs start at InvalidNum, so a violation built by the parameterless constructor is
    ''' linked to neither a driver nor a policy until they are assigned.
    ''' </summary>
    Private m_iDriverLinkID As Integer = PRISATRO.Utilities.PRISATROConstants.InvalidNum
    Private m_iPolicyLinkID As Integer = PRISATRO.Utilities.PRISATROConstants.InvalidNum
    Private m_strAttribute1 As String = String.Empty
    Private m_strAttribute2 As String = String.Empty
    Private m_strName As String = String.Empty
    Private m_strNotes As String = String.Empty
    Private m_strScope As String = String.Empty
    Private m_BridgeId As Integer = -1

    ' Public Properties
    Public Property Attribute1() As String
        <DebuggerStepThrough()>
        Get
            Return m_strAttribute1
        End Get
        <DebuggerStepThrough()>
        Set(ByVal value As String)
            m_strAttribute1 = value
        End Set
    End Property

    Public Property Attribute2() As String
        <DebuggerStepThrough()>
        Get
            Return m_strAttribute2
        End Get
        <DebuggerStepThrough()>
        Set(ByVal value As String)
            m_strAttribute2 = value
        End Set
    End Property

    Public Property DriverLinkID() As Integer
        <DebuggerStepThrough()>
        Get
            Return m_iDriverLinkID
        End Get
        <DebuggerStepThrough()>
        Set(ByVal value As Integer)
            m_iDriverLinkID = value
        End Set
    End Property

    Public Property PolicyLinkID() As Integer
        <DebuggerStepThrough()>
        Get
            Return m_iPolicyLinkID
        End Get
        <DebuggerStepThrough()>
        Set(ByVal value As Integer)
            m_iPolicyLinkID = value
        End Set
    End Property

    Public Property Deleted() As Boolean
        <DebuggerStepThrough()>
        Get
            Return m_bDeleted
        End Get
        <DebuggerStepThrough()>
        Set(ByVal value As Boolean)
            m_bDeleted = value
        End Set
    End Property

    Public Property Notes() As String
        <DebuggerStepThrough()>
        Get
            Return m_strNotes
        End Get
        <DebuggerStepThrough()>
        Set(ByVal value As String)
            m_strNotes = value
        End Set
    End Property

    Public Property ViolationDate() As DateTime
        <DebuggerStepThrough()>
        Get
            Return m_dtViolationDate
        End Get
        <DebuggerStepThrough()>
        Set(ByVal value As DateTime)
            m_dtViolationDate = value
        End Set
    End Property

    Public Property Name() As String
        <DebuggerStepThrough()>
        Get
            Return m_strName
        End Get
        <DebuggerStepThrough()>
        Set(ByVal value As String)
            m_strName = value
        End Set
    End Property

    Public Property Scope() As String
        Get
            Return m_strScope
        End Get
        Set(ByVal value As String)
            m_strScope = value
        End Set
    End Property

    Public Property BridgeId As Integer
        Get
            Return m_BridgeId
        End Get
        Set(ByVal value As Integer)
            m_BridgeId = value
        End Set
    End Property

    ''' <summary>
    ''' Auto-implemented, so unlike the other properties it has no explicit backing field;
    ''' GetChanges still includes it because it has a public getter.
    ''' </summary>
    Public Property locationState() As USState

#Region " Constructors "
    Public Sub New()
    End Sub

    Public Sub New(ByVal iRecordLinkID As Integer)
        ' RecordID comes from BaseStoredRecord; the link IDs keep their InvalidNum defaults.
        RecordID = iRecordLinkID
    End Sub

    Public Sub New(ByVal iDriverLinkID As Integer, ByVal iPolicyLinkID As Integer)
        m_iDriverLinkID = iDriverLinkID
        m_iPolicyLinkID = iPolicyLinkID
    End Sub
#End Region

#Region "public Methods "
    Public Overridable Function Clone() As Violation
        ' MemberwiseClone copies every field; the declared fields are Integer, Boolean, DateTime
        ' and String values, so reassigning them on the clone does not affect the original.
        Dim oClone As Violation = CType(Me.MemberwiseClone(), Violation)

        Return oClone
    End Function

    Public Overridable Function Copy() As Violation
        Return Me.Clone()
    End Function

    <DebuggerStepThrough()>
    Public Sub Delete()
        ' Only marks the record; nothing is removed here, and the flag then appears in GetChanges
        ' as a Deleted difference.
        m_bDeleted = True
    End Sub

    Public Function GetChanges(ByRef oViolation As Violation) As List(Of PropertyValueChange)
        If oViolation Is Nothing Then Return New List(Of PropertyValueChange)

        Dim aoChangeList As New List(Of PropertyValueChange)
        Dim oChangeItem As PropertyValueChange

        ' Review the public properties and save off any that don't match.

        For Each oPropInfo As PropertyInfo In Me.GetType.GetProperties()
            ' GetProperties with no flags returns public properties including inherited ones and
            ' any a derived type adds, so the comparison covers more than this class declares.
            If Not (oPropInfo.GetGetMethod Is Nothing) Then ' This is a public get enabled thing. 
                ' Example: if oViolation has Notes "a" and this instance "b", one entry is added
                ' with OriginalValue "a" and CurrentValue "b"; an argument of Nothing already
                ' returned an empty list.
                If (oPropInfo.GetValue(Me, Nothing) <> oPropInfo.GetValue(oViolation, Nothing)) Then ' Values don't match
                    oChangeItem = New PropertyValueChange()
                    With oChangeItem
                        .PropertyName = oPropInfo.Name
                        .OriginalValue = oPropInfo.GetValue(oViolation, Nothing)
                        .CurrentValue = oPropInfo.GetValue(Me, Nothing)
                    End With

                    aoChangeList.Add(oChangeItem)
                End If
            End If
        Next

        Return aoChangeList
    End Function
#End Region

End Class
''' <summary>
''' Plain data holder; the parameterless constructor sets zero and empty strings, so the
''' descriptions are not Nothing unless assigned.
''' </summary>
Public Class ViolationCode
    Public Property Number As Integer
    Public Property Description1 As String
    Public Property Description2 As String

    Public Sub New()
        Number = 0
        Description1 = String.Empty
        Description2 = String.Empty
    End Sub

    Public Sub New(ByVal n As Integer, ByVal desc1 As String, ByVal desc2 As String)
        Number = n
        Description1 = desc1
        Description2 = desc2
    End Sub
End Class
