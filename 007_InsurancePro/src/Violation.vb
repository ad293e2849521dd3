' Holds one driving violation, stored in tblViolation and tied to a driver and a policy by link
' IDs. The constructors set either the record ID or the two link IDs. Any link not given keeps
' PRISATROConstants.InvalidNum. Delete only raises a flag, and GetChanges compares every public
' readable property with another Violation.
Imports PRISATRO.Utilities

<Database.ClassStorage("tblViolation")> _
<System.Runtime.InteropServices.ComVisible(False)> _
Public Class Violation
    Inherits PRISATRO.Utilities.Database.BaseStoredRecord

    Private m_bDeleted As Boolean = False
    Private m_dtViolationDate As DateTime = LocalTime.Date
    Private m_iDriverLinkID As Integer = PRISATROConstants.InvalidNum
    Private m_iPolicyLinkID As Integer = PRISATROConstants.InvalidNum
    Private m_strAttribute1 As String = String.Empty
    Private m_strAttribute2 As String = String.Empty
    Private m_strName As String = String.Empty
    Private m_strNotes As String = String.Empty

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal iRecordLinkID As Integer)
        MyBase.new()
        ' RecordID is inherited from BaseStoredRecord; the link IDs keep their InvalidNum
        ' defaults.
        Me.RecordID = iRecordLinkID

    End Sub

    Public Sub New(ByVal iDriverLinkID As Integer, ByVal iPolicyLinkID As Integer)
        MyBase.new()
        m_iDriverLinkID = iDriverLinkID
        m_iPolicyLinkID = iPolicyLinkID

    End Sub

    Public Overridable Shadows Function Clone() As Violation
        ' This class's own fields are Booleans, a date, integers and strings. A shallow copy
        ' therefore keeps a change to one copy's fields from showing in the other.
        Dim oCloned As Violation = DirectCast(MemberwiseClone(), Violation)
        Return oCloned
    End Function

    Public Overridable Shadows Function Copy() As Violation
        Return Clone()
    End Function


    <DebuggerStepThrough()> _
    Public Sub Delete()
        ' Only sets the flag; nothing is removed here. Deleted exposes the same field.
        m_bDeleted = True
    End Sub

    Public Shadows Function GetChanges(ByRef oViolation As Violation) As System.Collections.Generic.List(Of ListClasses.PropertyValueChange)
        ' A Nothing argument gives an empty list.
        If (oViolation Is Nothing) Then Return New System.Collections.Generic.List(Of ListClasses.PropertyValueChange)
        Dim lstToReturn As New System.Collections.Generic.List(Of ListClasses.PropertyValueChange)


        ' Uses the runtime type without DeclaredOnly, so inherited public properties such as
        ' RecordID are compared too. Properties of a derived type are included as well.
        Dim ArrPropertyInfos As System.Reflection.PropertyInfo() = Me.[GetType]().GetProperties()

        For Each pi As System.Reflection.PropertyInfo In ArrPropertyInfos

            Try
                If (Not pi.GetGetMethod() Is Nothing) Then
                    ' Example: Notes "" in oViolation and "late" in Me gives OriginalValue "" and
                    ' CurrentValue "late". If a comparison or a read throws, it is logged and that
                    ' property is skipped.
                    If (pi.GetValue(Me, Nothing) <> pi.GetValue(oViolation, Nothing)) Then
                        Dim changedProperty As New ListClasses.PropertyValueChange
                        changedProperty.PropertyName = pi.Name
                        changedProperty.OriginalValue = pi.GetValue(oViolation, Nothing)
                        changedProperty.CurrentValue = pi.GetValue(Me, Nothing)
                        lstToReturn.Add(changedProperty)
                    End If
                End If
            Catch ex As Exception
                Logging.Log(ex.ToString())
            End Try

        Next

        Return lstToReturn
    End Function


    Public Property Attribute1() As String
        <DebuggerStepThrough()> _
        Get
            Return m_strAttribute1
        End Get
        <DebuggerStepThrough()> _
        Set(ByVal vNewValue As String)
            m_strAttribute1 = vNewValue
        End Set
    End Property

    Public Property Attribute2() As String
        <DebuggerStepThrough()> _
        Get
            Return m_strAttribute2
        End Get
        <DebuggerStepThrough()> _
        Set(ByVal vNewValue As String)
            m_strAttribute2 = vNewValue
        End Set
    End Property

    ''' <summary>
    ''' Starts as InvalidNum unless set by the two-argument constructor or this setter.
    ''' </summary>
    Public Property DriverLinkID() As Integer
        <DebuggerStepThrough()> _
        Get
            Return m_iDriverLinkID
        End Get
        <DebuggerStepThrough()> _
        Set(ByVal vNewValue As Integer)
            m_iDriverLinkID = vNewValue
        End Set
    End Property

    Public Property PolicyLinkID() As Integer
        <DebuggerStepThrough()> _
        Get
            Return m_iPolicyLinkID
        End Get
        <DebuggerStepThrough()> _
        Set(ByVal vNewValue As Integer)
            m_iPolicyLinkID = vNewValue
        End Set
    End Property

    Public Property Deleted() As Boolean
        <DebuggerStepThrough()> _
        Get
            Return m_bDeleted
        End Get
        <DebuggerStepThrough()> _
        Set(ByVal vNewValue As Boolean)
            m_bDeleted = vNewValue
        End Set
    End Property

    Public Property Notes() As String
        <DebuggerStepThrough()> _
        Get
            Return m_strNotes
        End Get
        <DebuggerStepThrough()> _
        Set(ByVal vNewValue As String)
            m_strNotes = vNewValue
        End Set
    End Property

    ''' <summary>
    ''' Defaults to LocalTime.Date at construction.
    ''' </summary>
    Public Property ViolationDate() As DateTime
        <DebuggerStepThrough()> _
        Get
            Return m_dtViolationDate
        End Get
        <DebuggerStepThrough()> _
        Set(ByVal vNewValue As DateTime)
            m_dtViolationDate = vNewValue
        End Set
    End Property

    Public Property Name() As String
        <DebuggerStepThrough()> _
        Get
            Return m_strName
        End Get
        <DebuggerStepThrough()> _
        Set(ByVal vNewValue As String)
            m_strName = vNewValue
        End Set
    End Property
End Class
