' Represents one named text value tied by two integer links, one to a definition and one to a
' policy, and stored through the BaseStoredRecord base under a ClassStorage table attribute. The
' constructors set either the record ID or both links. Delete only raises a flag that callers read
' back through Deleted. Clone gives a shallow copy, and GetChanges lists, by reflection, each
' public property whose value differs from an earlier copy.
Imports PRISATRO.Utilities.Database
Imports PRISATRO.Utilities
Imports System.Xml.Serialization

<Serializable()> _
<ClassStorage("tblCustomField")> _
<XmlType(AnonymousType:=False, Namespace:="http://www.sample-agency.example/data", TypeName:="CustomField")> _
<XmlRoot(ElementName:="CustomField")> _
Public Class CustomField
    Inherits PRISATRO.Utilities.Database.BaseStoredRecord

#Region " Private Fields "

    Private m_bDeleted As Boolean = False

    ''' <summary>
    ''' Both links start at PRISATROConstants.InvalidNum until they are set. That value marks a field
    ''' not yet tied to a definition or a policy.
    ''' </summary>
    Private m_iFieldLinkID As Integer = PRISATROConstants.InvalidNum
    Private m_iPolicyLinkID As Integer = PRISATROConstants.InvalidNum

    Private m_strFieldName As String = String.Empty
    Private m_strFieldValue As String = String.Empty

#End Region

#Region " Constructors "

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Sets only the base RecordID; FieldLinkID and PolicyLinkID keep the InvalidNum default until
    ''' assigned.
    ''' </summary>
    Public Sub New(ByVal iRecordLinkID As Integer)
        MyBase.New()
        Me.RecordID = iRecordLinkID
    End Sub

    ''' <summary>
    ''' Sets both links but not RecordID, which keeps whatever value the base constructor gives it.
    ''' </summary>
    Public Sub New(ByVal iFieldLinkID As Integer, ByVal iPolicyLinkID As Integer)
        MyBase.New()
        m_iFieldLinkID = iFieldLinkID
        m_iPolicyLinkID = iPolicyLinkID
    End Sub

#End Region

#Region " Public Methods "

    ''' <summary>
    ''' MemberwiseClone is enough for the fields declared here, since they are Booleans, Integers
    ''' and Strings; the copy can be changed without touching this instance's own fields.
    ''' </summary>
    Public Function Clone() As CustomField

        Dim oNew As CustomField = CType(Me.MemberwiseClone, CustomField)
        Return oNew
    End Function

    Public Function Copy() As CustomField
        Return Clone()
    End Function

    ''' <summary>
    ''' Marks the field for deletion only; nothing is removed here, and setting Deleted back to
    ''' False undoes it.
    ''' </summary>
    Public Sub Delete()
        m_bDeleted = True
    End Sub

    Public Function GetChanges(ByRef oField As CustomField) As System.Collections.Generic.List(Of PropertyValueChange)
        If oField Is Nothing Then Return New List(Of PropertyValueChange) 'Handles New Insured Case

        Dim oChangeList As New System.Collections.Generic.List(Of PropertyValueChange)
        Dim change As PropertyValueChange
        ' GetProperties with no flags returns every public property, including any inherited
        ' public ones, so base-class values are compared here too, and a call to Delete shows up
        ' as a Deleted change when oField is not deleted. Unlike COPolicy.GetChanges there is no
        ' type check and no base list to extend.
        Dim propertiesToCompare As System.Reflection.PropertyInfo() = Me.GetType.GetProperties
        For Each item As System.Reflection.PropertyInfo In propertiesToCompare
            Dim bNotEqual As Boolean
            If item.GetGetMethod IsNot Nothing Then
                ' The late-bound <> on the boxed values compares integers and booleans by value
                ' and strings by text; OriginalValue comes from oField and CurrentValue from this
                ' instance.
                bNotEqual = (item.GetValue(Me, Nothing) <> item.GetValue(oField, Nothing))
                If (bNotEqual) Then
                    change = New PropertyValueChange()
                    change.PropertyName = item.Name
                    change.OriginalValue = item.GetValue(oField, Nothing)
                    change.CurrentValue = item.GetValue(Me, Nothing)
                    oChangeList.Add(change)
                End If
            End If
        Next
        propertiesToCompare = Nothing
        Return oChangeList
    End Function

#End Region

#Region " Public Properties "

    Public Property FieldLinkID() As Integer
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return m_iFieldLinkID
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal Value As Integer)
            m_iFieldLinkID = Value
        End Set
    End Property

    Public Property PolicyLinkID() As Integer
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return m_iPolicyLinkID
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal Value As Integer)
            m_iPolicyLinkID = Value
        End Set
    End Property

    Public Property FieldName() As String
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return m_strFieldName
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal Value As String)
            m_strFieldName = Value
        End Set
    End Property

    Public Property FieldValue() As String
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return m_strFieldValue
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal Value As String)
            m_strFieldValue = Value
        End Set
    End Property

    Public Property Deleted() As Boolean
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return m_bDeleted
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal Value As Boolean)
            m_bDeleted = Value
        End Set
    End Property

#End Region

End Class
