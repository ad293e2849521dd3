''' <summary>
''' Holds one custom field value for a policy as a record stored in tblCustomField through the base
''' stored-record class. It tracks two link IDs, a name, a value and a deleted flag. Callers either
''' bind to an existing record by ID or start a new one from field and policy link IDs. They take a
''' Clone before editing, then pass that clone to GetChanges on the edited instance to list which
''' properties differ. Delete only sets the flag and removes nothing from storage.
''' </summary>
<PRISATRO.Utilities.Database.ClassStorageAttribute("tblCustomField")> _
<System.Runtime.InteropServices.ComVisible(False)>
Public Class CustomField : Inherits PRISATRO.Utilities.Database.BaseStoredRecord

#Region "Constructors"

    ''' <summary>
    ''' Binds to an already stored record by setting the inherited RecordID; the link fields keep
    ''' their InvalidNum defaults until assigned.
    ''' </summary>
    Sub New(ByVal iRecordLinkID As Integer)
        RecordID = iRecordLinkID
    End Sub

    ''' <summary>
    ''' Used for a value not yet stored; RecordID is not set here.
    ''' </summary>
    Public Sub New(ByVal iFieldLinkID As Integer, ByVal iPolicyLinkID As Integer)
        m_iFieldLinkID = iFieldLinkID
        m_iPolicyLinkID = iPolicyLinkID
    End Sub

#End Region

#Region "Private Variables"

    Private m_bDeleted As Boolean = False
    ''' <summary>
    ''' InvalidNum marks a link not yet assigned, and both link fields start with it.
    ''' </summary>
    Private m_iFieldLinkID As Integer = PRISATRO.Utilities.PRISATROConstants.InvalidNum
    Private m_iPolicyLinkID As Integer = PRISATRO.Utilities.PRISATROConstants.InvalidNum
    Private m_strFieldName As String = String.Empty
    Private m_strFieldValue As String = String.Empty

#End Region

#Region "Public Subs/Functions"

    ''' <summary>
    ''' MemberwiseClone makes a shallow copy that includes inherited fields. The fields here are
    ''' value types and immutable strings, so later property edits on the clone do not reach the
    ''' original.
    ''' </summary>
    Public Function Clone() As CustomField
        Dim oClone As CustomField = MemberwiseClone()
        Return oClone
    End Function

    Public Function Copy() As CustomField
        Return Clone()
    End Function

    Public Sub Delete()
        m_bDeleted = True
    End Sub

    ''' <summary>
    ''' oField is the earlier snapshot. Each public readable property, inherited ones included, is
    ''' read from both objects. Where the two differ, one change is added with the property name,
    ''' oField's value as original and this object's value as current; a Nothing snapshot gives an
    ''' empty list. A property whose read or comparison throws is logged and left out, and the loop
    ''' goes on. Example: FieldValue "A" in the snapshot and "B" here gives one entry: FieldValue,
    ''' A, B.
    ''' </summary>
    Public Function GetChanges(ByRef oField As CustomField) As List(Of ListClasses.PropertyValueChange)

        If oField Is Nothing Then
            Return New List(Of ListClasses.PropertyValueChange)
        End If

        Dim oList As New List(Of ListClasses.PropertyValueChange)

        Dim oProperties() As System.Reflection.PropertyInfo = Me.GetType().GetProperties
        For Each oProperty As System.Reflection.PropertyInfo In oProperties
            Try
                If oProperty.GetGetMethod IsNot Nothing Then
                    If oProperty.GetValue(Me, Nothing) <> oProperty.GetValue(oField, Nothing) Then
                        Dim oChange As ListClasses.PropertyValueChange
                        oChange.PropertyName = oProperty.Name
                        oChange.OriginalValue = oProperty.GetValue(oField, Nothing)
                        oChange.CurrentValue = oProperty.GetValue(Me, Nothing)
                        oList.Add(oChange)
                    End If
                End If
            Catch ex As Exception
                Logging.Log(ex.ToString)
            End Try
        Next

        Return oList
    End Function


#End Region

#Region "Public Properties"

    Public Property FieldLinkID() As Integer
        <System.Diagnostics.DebuggerStepThrough()> Get
            Return m_iFieldLinkID
        End Get
        <System.Diagnostics.DebuggerStepThrough()> Set(ByVal Value As Integer)
            m_iFieldLinkID = Value
        End Set
    End Property

    Public Property PolicyLinkID() As Integer
        <System.Diagnostics.DebuggerStepThrough()> Get
            Return m_iPolicyLinkID
        End Get
        <System.Diagnostics.DebuggerStepThrough()> Set(ByVal Value As Integer)
            m_iPolicyLinkID = Value
        End Set
    End Property

    Public Property FieldName() As String
        <System.Diagnostics.DebuggerStepThrough()> Get
            Return m_strFieldName
        End Get
        <System.Diagnostics.DebuggerStepThrough()> Set(ByVal Value As String)
            m_strFieldName = Value
        End Set
    End Property

    Public Property FieldValue() As String
        <System.Diagnostics.DebuggerStepThrough()> Get
            Return m_strFieldValue
        End Get
        <System.Diagnostics.DebuggerStepThrough()> Set(ByVal Value As String)
            m_strFieldValue = Value
        End Set
    End Property

    Public Property Deleted() As Boolean
        <System.Diagnostics.DebuggerStepThrough()> Get
            Return m_bDeleted
        End Get
        <System.Diagnostics.DebuggerStepThrough()> Set(ByVal Value As Boolean)
            m_bDeleted = Value
        End Set
    End Property

#End Region

End Class
