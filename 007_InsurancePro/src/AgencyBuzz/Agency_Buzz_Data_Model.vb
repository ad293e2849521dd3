' Plain data holders for a user record and a location record, each filled either from a DataRow or
' by a parameterless constructor that walks its own writable properties through reflection. The
' reflective constructor gives every String property String.Empty, every Guid property Guid.Empty
' and every Integer property 0, so readers such as NameFull can read Length without first checking
' for Nothing.
Namespace AgencyBuzz
Public Class AgencyBuzzID
    Inherits Object

    Private _NameFirst As String
    Private _NameLast As String
    Private _EmailAddress As String
    Private _UserID As Integer

    ''' <summary>
    ''' Joins the two name parts with one space only when both are present. For example, "Ann" and
    ''' "Lee" give "Ann Lee", "Ann" with an empty last name gives "Ann", and two empty parts give
    ''' String.Empty. Both parts must be non-null, since Length is read on each.
    ''' </summary>
    Public ReadOnly Property NameFull() As String
        Get
            Dim sFullName As String
            sFullName = String.Empty
            If Me.NameFirst.Length < 1 AndAlso Me.NameLast.Length < 1 Then
                sFullName = String.Empty
            ElseIf Me.NameLast.Length < 1 Then         'has a first name, no last name
                sFullName = Me.NameFirst
            ElseIf Me.NameFirst.Length < 1 Then        'has  last name, no firstname
                sFullName = Me.NameLast
            Else
                sFullName = String.Format("{0} {1}", Me.NameFirst, Me.NameLast)
            End If
            Return sFullName
        End Get
    End Property

    Public Property NameFirst() As String
        Get
            Return _NameFirst
        End Get
        Set(ByVal Value As String)
            _NameFirst = Value
        End Set
    End Property

    Public Property NameLast() As String
        Get
            Return _NameLast
        End Get
        Set(ByVal Value As String)
            _NameLast = Value
        End Set
    End Property

    Public Property EmailAddress() As String
        Get
            Return _EmailAddress
        End Get
        Set(ByVal Value As String)
            _EmailAddress = Value
        End Set
    End Property

    Public Property UserID() As Integer
        Get
            Return _UserID
        End Get
        Set(ByVal Value As Integer)
            _UserID = Value
        End Set
    End Property


    ''' <summary>
    ''' GetProperties also returns the public properties of any derived class, so subclasses get the
    ''' same defaults. Read-only properties such as NameFull are skipped by the CanWrite test, and
    ''' properties of other types keep their default values.
    ''' </summary>
    Public Sub New()
        Dim properties() As System.Reflection.PropertyInfo
        Dim itm As System.Reflection.PropertyInfo
        Dim propertyType As String

        properties = Me.GetType.GetProperties
        For Each itm In properties
            If itm.CanWrite Then
                propertyType = itm.PropertyType.ToString
                ' Types are compared by their full name strings, so only exact matches are set,
                ' and a property of type Long is left untouched.
                If propertyType = GetType(String).ToString Then
                    itm.SetValue(Me, String.Empty, Nothing)
                ElseIf propertyType = GetType(System.Guid).ToString Then
                    itm.SetValue(Me, System.Guid.Empty, Nothing)
                ElseIf propertyType = GetType(Integer).ToString Then
                    itm.SetValue(Me, 0, Nothing)
                End If
            End If
        Next

    End Sub
    ''' <summary>
    ''' The column names are fixed here, and the DataRow indexer throws if the row lacks any of
    ''' them. Each value passes through DataConvert with 0 or String.Empty as the fallback.
    ''' </summary>
    Public Sub New(ByVal dr As DataRow)
        Me.UserID = DataConvert.ToInt32(dr("user_id"), 0)
        Me.NameFirst = DataConvert.ToString(dr("user_name_first"), String.Empty)
        Me.NameLast = DataConvert.ToString(dr("user_name_last"), String.Empty)
        Me.EmailAddress = DataConvert.ToString(dr("user_email_login"), String.Empty)
    End Sub

End Class
Public Class AgencyBuzzLocationID
    Inherits Object

    Private _AccountID As System.Guid
    Private _LocationID As Long
    Private _Location_Name As String

    Private _location_street_1 As String
    Private _location_street_2 As String
    Private _location_City As String
    Private _location_State As String
    Private _location_Postal As String


    Public Property AccountID() As System.Guid
        Get
            Return _AccountID
        End Get
        Set(ByVal Value As System.Guid)
            _AccountID = Value
        End Set
    End Property

    Public Property LocationID() As Long
        Get
            Return _LocationID
        End Get
        Set(ByVal Value As Long)
            _LocationID = Value
        End Set
    End Property
    Public Property location_name() As String
        Get
            Return _Location_Name
        End Get
        Set(ByVal Value As String)
            _Location_Name = Value
        End Set
    End Property
    Public Property location_street_1() As String
        Get
            Return _location_street_1
        End Get
        Set(ByVal Value As String)
            _location_street_1 = Value
        End Set
    End Property
    Public Property location_street_2() As String
        Get
            Return _location_street_2
        End Get
        Set(ByVal Value As String)
            _location_street_2 = Value
        End Set
    End Property
    Public Property location_City() As String
        Get
            Return _location_City
        End Get
        Set(ByVal Value As String)
            _location_City = Value
        End Set
    End Property
    Public Property location_State() As String
        Get
            Return _location_State
        End Get
        Set(ByVal Value As String)
            _location_State = Value
        End Set
    End Property
    Public Property location_Postal() As String
        Get
            Return _location_Postal
        End Get
        Set(ByVal Value As String)
            _location_Postal = Value
        End Set
    End Property


    ''' <summary>
    ''' This is the same reflective defaulting as in AgencyBuzzID. LocationID is a Long, so this
    ''' loop does not set it and it keeps its default of 0.
    ''' </summary>
    Public Sub New()
        Dim properties() As System.Reflection.PropertyInfo
        Dim itm As System.Reflection.PropertyInfo
        Dim propertyType As String

        properties = Me.GetType.GetProperties
        For Each itm In properties
            If itm.CanWrite Then
                propertyType = itm.PropertyType.ToString
                If propertyType = GetType(String).ToString Then
                    itm.SetValue(Me, String.Empty, Nothing)
                ElseIf propertyType = GetType(System.Guid).ToString Then
                    itm.SetValue(Me, System.Guid.Empty, Nothing)
                ElseIf propertyType = GetType(Integer).ToString Then
                    itm.SetValue(Me, 0, Nothing)
                End If
            End If
        Next

    End Sub
    ''' <summary>
    ''' Reads the first four columns by position, so the row's column order must be id, name, street
    ''' 1, street 2. The reflective defaulting does not run on this path, so AccountID stays
    ''' Guid.Empty and city, state and postal stay Nothing. The Int32 result is widened to Long.
    ''' </summary>
    Public Sub New(ByVal dr As DataRow)
        Me.LocationID = DataConvert.ToInt32(dr(0), 0)
        Me.location_name = DataConvert.ToString(dr(1), String.Empty)
        Me.location_street_1 = DataConvert.ToString(dr(2), String.Empty)
        Me.location_street_2 = DataConvert.ToString(dr(3), String.Empty)
    End Sub

End Class
End Namespace
