''' <summary>
''' Collects name/value metadata for an upload. GetMetaData returns a fresh NameValueCollection copy
''' on each call, so callers can change it without touching the stored set. Adding a hash twice
''' keeps both values under the Md5 key.
''' </summary>
Public Class CloudStorageMetadata
    Public Sub New()
    End Sub

    Private _metadata As New System.Collections.Specialized.NameValueCollection

    ''' <summary>
    ''' Adds the local file's md5 hash
    ''' </summary>
    ''' <param name="hash"></param>
    ''' <remarks></remarks>
    Public Sub AddMD5HashMetaData(hash As String)
        _metadata.Add(CloudStorageMetadata.Md5Key, hash)
    End Sub
    Public Shared ReadOnly Property Md5Key() As String
        Get
            Return "Md5"
        End Get
    End Property

    Public Function GetMetaData() As System.Collections.Specialized.NameValueCollection
        Return New System.Collections.Specialized.NameValueCollection(_metadata)
    End Function

End Class
