' Defines a pluggable cloud file store in which uploads, downloads, metadata reads, folder
' creation and deletions each come as a synchronous function paired with an Async sub. The Async
' subs return nothing, so their results have to come back through the events. Each event carries
' the same argument type that the synchronous version returns. The file and folder existence
' checks, IsPrimaryUpload and CreateFolderName have no Async form or event.
Imports PRISATRO.Insurance.Models.Common

Imports System.ServiceModel

Public Interface ICloudFileStorage
    ''' <summary>
    ''' The configuration is typed only as Object, so the compiler cannot check it, and each
    ''' implementation decides what it accepts.
    ''' </summary>
    Sub Initialize(ByVal configObject As Object)
    Event FileUploaded As EventHandler(Of FileUploadedToCloudEventArgs)
    ''' <summary>
    ''' A file is named twice here: LocalFilename is the path read from disk, and FilenameOnRecord
    ''' is the name it is stored and later looked up under.
    ''' </summary>
    Function UploadFile(ByVal FilenameOnRecord As String, ByVal LocalFilename As String, ByVal AccountUniqueID As String, ByVal MetaData As Specialized.NameValueCollection) As FileUploadedToCloudEventArgs
    Sub UploadFileAsync(ByVal FilenameOnRecord As String, ByVal LocalFilename As String, ByVal AccountUniqueID As String, ByVal MetaData As Specialized.NameValueCollection)
    Event FileDownloaded As EventHandler(Of FileDownloadedFromCloudEventArgs)
    Function CreateFolder(ByVal AccountUniqueId As String, ByVal Path As String) As FolderCreatedOnCloudEventArgs
    Sub CreateFolderAsync(ByVal AccountUniqueId As String, ByVal Path As String)
    Function FolderExists(ByVal AccountUniqueId As String, ByVal ContainerName As String) As Boolean
    Function DownloadFile(ByVal SaveToDirectory As String, ByVal FilenameOnRecord As String, ByVal AccountUniqueID As String) As FileDownloadedFromCloudEventArgs
    Sub DownloadFileAsync(ByVal SaveToDirectory As String, ByVal FilenameOnRecord As String, ByVal AccountUniqueID As String)
    Event MetadataDownloaded As EventHandler(Of MetadataDownloadedFromCloudEventArgs)
    Function DownloadMetadata(ByVal AccountUniqueId As String, ByVal FilenameOnRecord As String) As MetadataDownloadedFromCloudEventArgs
    Sub DownloadMetadataAsync(ByVal AccountUniqueId As String, ByVal FilenameOnRecord As String)
    Event FileDeleted As EventHandler(Of FileDeletedFromCloudEventArgs)
    ''' <summary>
    ''' Unlike the other synchronous operations, DeleteFile returns no result object, and
    ''' FileDeleted's argument type is the only place an outcome is carried.
    ''' </summary>
    Sub DeleteFile(ByVal filenameOnRecord As String, ByVal accountUniqueId As String)
    Sub DeleteFileAsync(ByVal filenameOnRecord As String, ByVal accountUniqueId As String)
    Event FolderDeleted As EventHandler(Of FolderDeletedFromCloudEventArgs)
    ''' <summary>
    ''' The account comes first here but second in DeleteFile and FileExists; both arguments are
    ''' strings, so swapping them still compiles.
    ''' </summary>
    Function DeleteFolder(ByVal AccountUniqueId As String, ByVal FilenameOnRecord As String) As FolderDeletedFromCloudEventArgs
    Sub DeleteFolderAsync(ByVal AccountUniqueId As String, ByVal FilenameOnRecord As String)
    Event FolderCreated As EventHandler(Of FolderCreatedOnCloudEventArgs)
    Event AllAccountArtifactsDeleted As EventHandler(Of DeleteAllAccountArtifactsEventArgs)
    Function DeleteAllAccountArtifacts(ByVal AccountUniqueId As String) As DeleteAllAccountArtifactsEventArgs
    Sub DeleteAllAccountArtifactsAsync(ByVal AccountUniqueId As String)
    Function FileExists(ByVal FilenameOnRecord As String, ByVal AccountUniqueId As String) As Boolean
    Function IsPrimaryUpload() As Boolean
    ''' <summary>
    ''' Takes the account first and the file name second, the reverse of FileExists just above.
    ''' </summary>
    Function CreateFolderName(ByVal AccountUniqueId As String, ByVal filenameOnRecord As String) As String
End Interface
