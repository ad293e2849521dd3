''' <summary>
''' The account a RackspaceCloudFileStorage signs in with; passed to its Initialize.
''' </summary>
Public Class RackspaceConfiguration
    Public Property Username As String
    Public Property ApiKey As String
End Class

''' <summary>
''' The keys an AwsS3Storage signs in with; passed to its Initialize.
''' </summary>
Public Class AwsConfiguration
    Public Property AccessKey As String
    Public Property SecretAccessKey As String
End Class
