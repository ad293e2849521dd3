''' <summary>
''' Event-argument types handed to the cloud storage event handlers and returned by the synchronous
''' calls; each is a plain holder of settable properties with no checks. CloudStorage returns a
''' FileDownloadedFromCloudEventArgs whose LocalFilename it then decrypts in place, a
''' MetadataDownloadedFromCloudEventArgs holding the fetched collection, and a
''' FileUploadedToCloudEventArgs on which it sets PrivateKey after the storage system fills the
''' rest. SourceSystem holds the enum's zero value, RackspaceCloudFiles, until something sets it.
''' </summary>
Public Class FolderCreatedOnCloudEventArgs
    Inherits EventArgs

    Private _url As String
    Public Property URL As String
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

    Private _FolderDeleted As String
    Public Property FolderDeleted As String
        Get
            Return _FolderDeleted
        End Get
        Set(ByVal value As String)
            _FolderDeleted = value
        End Set
    End Property
End Class

Public Class DeleteAllAccountArtifactsEventArgs
    Inherits EventArgs

    Private _AccountUniqueId As String
    Private _FoldersRemoved As List(Of String)

    Public Property AccountUniqueId As String
        Get
            Return _AccountUniqueId
        End Get
        Set(value As String)
            _AccountUniqueId = value
        End Set
    End Property

    Public Property FoldersRemoved As List(Of String)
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

    Private _FilenameOnRecord As String
    Public Property FilenameOnRecord As String
        Get
            Return _FilenameOnRecord
        End Get
        Set(ByVal value As String)
            _FilenameOnRecord = value
        End Set
    End Property
End Class

Public Class FileDownloadedFromCloudEventArgs
    Inherits EventArgs

    Private _localfilename As String
    Public Property LocalFilename() As String
        Get
            Return _localfilename
        End Get
        Set(value As String)
            _localfilename = value
        End Set
    End Property

    Private _SourceSystem As CloudStorage.CloudStorageSystems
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

    Private _LocalFilename As String
    Public Property LocalFilename() As String
        Get
            Return _LocalFilename
        End Get
        Set(value As String)
            _LocalFilename = value
        End Set
    End Property

    Private _url As String
    Public Property URL As String
        Get
            Return _url
        End Get
        Set(value As String)
            _url = value
        End Set
    End Property

    Private _PrivateKey As Byte()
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

    Private _metadata As System.Collections.Specialized.NameValueCollection
    Public Property Metadata() As System.Collections.Specialized.NameValueCollection
        Get
            Return _metadata
        End Get
        Set(value As System.Collections.Specialized.NameValueCollection)
            _metadata = value
        End Set
    End Property


End Class
