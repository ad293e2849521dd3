' Wraps name/value metadata for uploads; the constructor and GetMetaData both copy the collection,
' so outside changes don't reach the stored one.
Imports System.Collections.Specialized

Public Class CloudStorageMetadata
    Public Shared ReadOnly Property Md5Key As String
        Get
            Return "Md5"
        End Get
    End Property

    ''' <summary>
    ''' NameValueCollection.Add appends, so a second call keeps both hashes under the Md5 key as one
    ''' comma-joined value.
    ''' </summary>
    Public Sub AddMD5HashMetaData(ByVal hash As String)
        _metadata.Add(Md5Key, hash)
    End Sub

    Dim _metadata As New Specialized.NameValueCollection
    Public Sub New()
    End Sub

    Public Sub New(ByVal data As NameValueCollection)
        _metadata = New NameValueCollection(data)
    End Sub

    Public Function GetMetaData() As NameValueCollection
        Return New NameValueCollection(_metadata)

    End Function

End Class
