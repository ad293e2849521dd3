' Holds one set of credentials as three independent read/write values: a user ID, a password and
' an account GUID. No value is validated or derived here.
Imports PelvoDor.BusinessObjects

Namespace BusinessObjects
Public Class IPAPIConfig
    Private _IntegrationUserID As String
    Public Property IntegrationUserID() As String
        Get
            Return _IntegrationUserID
        End Get
        Set(ByVal value As String)
            _IntegrationUserID = value
        End Set
    End Property

    Private _IntegrationPassword As String
    Public Property IntegrationPassword() As String
        Get
            Return _IntegrationPassword
        End Get
        Set(ByVal value As String)
            _IntegrationPassword = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike the two strings, this is a value type, so it can never be Nothing.
    ''' </summary>
    Private _AccountGUID As Guid
    Public Property AccountGUID() As Guid
        Get
            Return _AccountGUID
        End Get
        Set(ByVal value As Guid)
            _AccountGUID = value
        End Set
    End Property

End Class
End Namespace
