''' <summary>
''' Carries the settings of one mail account as plain get/set properties over private fields: a name
''' and address, POP and SMTP host strings with their ports, encryption flags and encryption-type
''' strings, login and SMTP authentication credentials, and a flag about deleting mail on the
''' server. No property checks or changes the value it is given, and no setter touches another
''' property, so any combination can be stored, including flags that contradict each other. The
''' class has no initializers and no constructor, so a new instance starts with Nothing in every
''' string, 0 in both ports and the record ID, and False in every flag. The Serializable attribute
''' lets binary serialization copy every private field, including the password strings.
''' </summary>
<Serializable()>
Public Class EmailAccount

    Public Property AccountName() As String
        Get
            Return Me._AccountName
        End Get
        Set(ByVal value As String)
            Me._AccountName = Value
        End Set
    End Property
    ''' <summary>
    ''' Stays Nothing until it is set, so callers that compare or trim the name must allow for that.
    ''' </summary>
    Private _AccountName As String

    Public Property ShouldDeleteEmailsFromServer() As Boolean
        Get
            Return Me._ShouldDeleteEmailsFromServer
        End Get
        Set(ByVal value As Boolean)
            Me._ShouldDeleteEmailsFromServer = Value
        End Set
    End Property
    Private _ShouldDeleteEmailsFromServer As Boolean

    Public Property Email() As String
        Get
            Return Me._Email
        End Get
        Set(ByVal value As String)
            Me._Email = Value
        End Set
    End Property
    Private _Email As String

    ''' <summary>
    ''' Starts at 0, unlike Company, whose record ID starts at -1, so a fresh account reports 0
    ''' here.
    ''' </summary>
    Public Property RecordID() As Integer
        Get
            Return Me._RecordID
        End Get
        Set(ByVal value As Integer)
            Me._RecordID = Value
        End Set
    End Property
    Private _RecordID As Integer

    Public Property EmailCount() As String
        Get
            Return Me._Notes
        End Get
        Set(ByVal value As String)
            Me._Notes = Value
        End Set
    End Property
    Private _Notes As String

    Public Property Password() As String
        Get
            Return Me._Password
        End Get
        Set(ByVal value As String)
            Me._Password = Value
        End Set
    End Property
    ''' <summary>
    ''' Held as an ordinary String, so the value stays readable in memory and in any serialized
    ''' copy.
    ''' </summary>
    Private _Password As String

    Public Property POP() As String
        Get
            Return Me._POP
        End Get
        Set(ByVal value As String)
            Me._POP = Value
        End Set
    End Property
    Private _POP As String

    ''' <summary>
    ''' A free-form String rather than an enumeration, so whatever text is assigned is kept exactly,
    ''' including its case and spacing.
    ''' </summary>
    Public Property POPEncryptionType() As String
        Get
            Return Me._POPEncryptionType
        End Get
        Set(ByVal value As String)
            Me._POPEncryptionType = Value
        End Set
    End Property
    Private _POPEncryptionType As String

    ''' <summary>
    ''' Accepts any integer. Nothing here checks the 1 to 65535 port range, and 0 is the starting
    ''' value.
    ''' </summary>
    Public Property POPPort() As Integer
        Get
            Return Me._POPPort
        End Get
        Set(ByVal value As Integer)
            Me._POPPort = Value
        End Set
    End Property
    Private _POPPort As Integer

    Public Property POPUseEncryption() As Boolean
        Get
            Return Me._POPUseEncryption
        End Get
        Set(ByVal value As Boolean)
            Me._POPUseEncryption = Value
        End Set
    End Property
    Private _POPUseEncryption As Boolean

    Public Property SMTP() As String
        Get
            Return Me._SMTP
        End Get
        Set(ByVal value As String)
            Me._SMTP = Value
        End Set
    End Property
    Private _SMTP As String

    Public Property SMTPAuthPassword() As String
        Get
            Return Me._SMTPAuthPassword
        End Get
        Set(ByVal value As String)
            Me._SMTPAuthPassword = Value
        End Set
    End Property
    ''' <summary>
    ''' Kept apart from Password. Neither setter copies or compares the two, whatever
    ''' UseSMTPAuthSameAsPOP holds.
    ''' </summary>
    Private _SMTPAuthPassword As String

    Public Property SMTPAuthUserID() As String
        Get
            Return Me._SMTPAuthUserID
        End Get
        Set(ByVal value As String)
            Me._SMTPAuthUserID = Value
        End Set
    End Property
    Private _SMTPAuthUserID As String

    Public Property SMTPEncryptionType() As String
        Get
            Return Me._SMTPEncryptionType
        End Get
        Set(ByVal value As String)
            Me._SMTPEncryptionType = Value
        End Set
    End Property
    Private _SMTPEncryptionType As String

    ''' <summary>
    ''' Like POPPort, this is unchecked and starts at 0.
    ''' </summary>
    Public Property SMTPPort() As Integer
        Get
            Return Me._SMTPPort
        End Get
        Set(ByVal value As Integer)
            Me._SMTPPort = Value
        End Set
    End Property
    Private _SMTPPort As Integer

    Public Property SMTPUseEncryption() As Boolean
        Get
            Return Me._SMTPUseEncryption
        End Get
        Set(ByVal value As Boolean)
            Me._SMTPUseEncryption = Value
        End Set
    End Property
    Private _SMTPUseEncryption As Boolean

    Public Property SMTPUsesAuthentication() As Boolean
        Get
            Return Me._SMTPUsesAuthentication
        End Get
        Set(ByVal value As Boolean)
            Me._SMTPUsesAuthentication = Value
        End Set
    End Property
    Private _SMTPUsesAuthentication As Boolean

    Public Property UserID() As String
        Get
            Return Me._userID
        End Get
        Set(ByVal value As String)
            Me._userID = Value
        End Set
    End Property
    Private _userID As String

    Public Property UseSMTPAuthLogonUsing() As Boolean
        Get
            Return Me._UseSMTPAuthLogonUsing
        End Get
        Set(ByVal value As Boolean)
            Me._UseSMTPAuthLogonUsing = Value
        End Set
    End Property
    Private _UseSMTPAuthLogonUsing As Boolean

    ''' <summary>
    ''' A stored flag only. Setting it changes no other property in this class.
    ''' </summary>
    Public Property UseSMTPAuthSameAsPOP() As Boolean
        Get
            Return Me._UseSMTPAuthSameAsPOP
        End Get
        Set(ByVal value As Boolean)
            Me._UseSMTPAuthSameAsPOP = Value
        End Set
    End Property
    Private _UseSMTPAuthSameAsPOP As Boolean
End Class
