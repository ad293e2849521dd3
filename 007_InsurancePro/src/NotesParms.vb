''' <summary>
''' Holds a set of values (three display flags, two pairs of start and end dates, a client number
''' and three names), each in a field with a matching property that stores whatever it is given
''' without any check.
''' </summary>
Public Class NotesParms

    ''' <summary>
    ''' This field is public and is also wrapped by ShowNotes, so code can write it directly; both
    ''' routes change the same field.
    ''' </summary>
    Public bShowNotes As Boolean = False
    Private bShowReminders As Boolean = False
    ''' <summary>
    ''' Starts True, unlike the other two flags, which start False.
    ''' </summary>
    Private bShowCompletedReminders As Boolean = True
    ''' <summary>
    ''' The string is converted to a Date when the object is built; all four dates start at 1
    ''' January 1900, so each start equals its end until set.
    ''' </summary>
    Private dtStartCreate As Date = "1/1/1900"
    Private dtEndCreate As Date = "1/1/1900"
    Private dtStartRemind As Date = "1/1/1900"
    Private dtEndRemind As Date = "1/1/1900"
    Private iClientID As Integer = -1
    ''' <summary>
    ''' These strings start as Nothing, not as empty strings, so readers must allow for Nothing.
    ''' </summary>
    Private strClientName As String = Nothing
    Private strCompany As String = Nothing
    Private strAgent As String = Nothing

    Public Property ShowNotes() As Boolean
        Get
            Return bShowNotes
        End Get
        Set(ByVal Value As Boolean)
            bShowNotes = Value
        End Set
    End Property

    Public Property ShowReminders() As Boolean
        Get
            Return bShowReminders
        End Get
        Set(ByVal Value As Boolean)
            bShowReminders = Value
        End Set
    End Property

    Public Property ShowCompletedReminders() As Boolean
        Get
            Return bShowCompletedReminders
        End Get
        Set(ByVal Value As Boolean)
            bShowCompletedReminders = Value
        End Set
    End Property

    ''' <summary>
    ''' There is no check against EndCreateDate, so a start date later than the end date is kept as
    ''' given.
    ''' </summary>
    Public Property StartCreateDate() As Date
        Get
            Return dtStartCreate
        End Get
        Set(ByVal Value As Date)
            dtStartCreate = Value
        End Set
    End Property

    Public Property EndCreateDate() As Date
        Get
            Return dtEndCreate
        End Get
        Set(ByVal Value As Date)
            dtEndCreate = Value
        End Set
    End Property

    Public Property StartRemindersDate() As Date
        Get
            Return dtStartRemind
        End Get
        Set(ByVal Value As Date)
            dtStartRemind = Value
        End Set
    End Property

    Public Property EndRemindersDate() As Date
        Get
            Return dtEndRemind
        End Get
        Set(ByVal Value As Date)
            dtEndRemind = Value
        End Set
    End Property

    Public Property ClientID() As Integer
        Get
            Return iClientID
        End Get
        Set(ByVal Value As Integer)
            iClientID = Value
        End Set
    End Property

    Public Property ClientName() As String
        Get
            Return strClientName
        End Get
        Set(ByVal Value As String)
            strClientName = Value
        End Set
    End Property

    Public Property CompanyName() As String
        Get
            Return strCompany
        End Get
        Set(ByVal Value As String)
            strCompany = Value
        End Set
    End Property

    Public Property AgentName() As String
        Get
            Return strAgent
        End Get
        Set(ByVal Value As String)
            strAgent = Value
        End Set
    End Property

End Class
