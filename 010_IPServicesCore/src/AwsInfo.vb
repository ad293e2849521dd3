''' <summary>
''' Holds the Amazon S3 user and keys the configuration service hands to the desktop. All three
''' default to empty strings, not Nothing.
''' </summary>
Public Class AwsInfo

    Public Property Username As String = String.Empty
    Public Property AccessKeyId As String = String.Empty
    Public Property SecretAccessKey As String = String.Empty

    Public Sub New()
    End Sub

    Public Sub New(ByVal username As String, ByVal accessKeyId As String, ByVal secretAccessKey As String)
        Me.Username = username
        Me.AccessKeyId = accessKeyId
        Me.SecretAccessKey = secretAccessKey
    End Sub

End Class
