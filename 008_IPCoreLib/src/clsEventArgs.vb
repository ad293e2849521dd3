' Event argument types that carry the outcome of cloud operations; CloudStorage returns the file,
' upload and metadata ones from its synchronous calls and raises them through its events when a
' call is flagged async.
Imports System.Collections.Specialized

Public Class FolderCreatedOnCloudEventArgs
    Inherits EventArgs

    Dim _url As String
    Public Property URL() As String
        Get
            Return _url
        End Get
        Set(value As String)
            _url = value
        End Set
    End Property
End Class

Public Class FolderDeletedFromCloudEventArgs
    Inherits EventArgs

    Dim _FolderDeleted As String
    Public Property FolderDeleted() As String
        Get
            Return _FolderDeleted
        End Get
        Set(value As String)
            _FolderDeleted = value
        End Set
    End Property
End Class

Public Class DeleteAllAccountArtifactsEventArgs
    Inherits EventArgs

    Dim _AccountUniqueId As String
    Public Property AccountUniqueId() As String
        Get
            Return _AccountUniqueId
        End Get
        Set(value As String)
            _AccountUniqueId = value
        End Set
    End Property

    ''' <summary>
    ''' No list is created here, so FoldersRemoved stays Nothing until a caller assigns one.
    ''' </summary>
    Dim _FoldersRemoved As List(Of String)
    Public Property FoldersRemoved() As List(Of String)
        Get
            Return _FoldersRemoved
        End Get
        Set(value As List(Of String))
            _FoldersRemoved = value
        End Set
    End Property

End Class

Public Class FileDeletedFromCloudEventArgs
    Inherits EventArgs

    Dim _FilenameOnRecord As String
    Public Property FilenameOnRecord() As String
        Get
            Return _FilenameOnRecord
        End Get
        Set(value As String)
            _FilenameOnRecord = value
        End Set
    End Property
End Class

Public Class FileDownloadedFromCloudEventArgs
    Inherits EventArgs

    ''' <summary>
    ''' CloudStorage passes this path to DecryptFile right after the download, so it must name the
    ''' downloaded file on disk.
    ''' </summary>
    Dim _localfilename As String
    Public Property LocalFilename() As String
        Get
            Return _localfilename
        End Get
        Set(value As String)
            _localfilename = value
        End Set
    End Property

    ''' <summary>
    ''' If the storage system never sets this, it reads as RackspaceCloudFiles, the enum's zero
    ''' value.
    ''' </summary>
    Dim _SourceSystem As CloudStorage.CloudStorageSystems
    Public Property SourceSystem() As CloudStorage.CloudStorageSystems
        Get
            Return _SourceSystem
        End Get
        Set(value As CloudStorage.CloudStorageSystems)
            _SourceSystem = value
        End Set
    End Property

End Class

Public Class FileUploadedToCloudEventArgs
    Inherits EventArgs

    Dim _LocalFilename As String
    ''' <summary>
    ''' With no access modifier this property is still Public, as VB properties default to Public.
    ''' </summary>
    Property LocalFilename() As String
        Get
            Return _LocalFilename
        End Get
        Set(value As String)
            _LocalFilename = value
        End Set
    End Property

    Dim _url As String
    Public Property URL() As String
        Get
            Return _url
        End Get
        Set(value As String)
            _url = value
        End Set
    End Property

    ''' <summary>
    ''' The upload methods in CloudStorage fill this with a fresh array copied from the caller's
    ''' key, so later changes to the caller's array don't reach it.
    ''' </summary>
    Dim _PrivateKey As Byte()
    Public Property PrivateKey() As Byte()
        Get
            Return _PrivateKey
        End Get
        Set(value As Byte())
            _PrivateKey = value
        End Set
    End Property
End Class

Public Class MetadataDownloadedFromCloudEventArgs
    Inherits EventArgs

    ''' <summary>
    ''' Filled by whichever storage system answered DownloadMetadata: the primary first, then the
    ''' secondaries in list order.
    ''' </summary>
    Dim _metadata As NameValueCollection
    Public Property Metadata() As NameValueCollection
        Get
            Return _metadata
        End Get
        Set(value As NameValueCollection)
            _metadata = value
        End Set
    End Property
End Class
