' Coordinates several ICloudFileStorage back ends so files travel encrypted: uploads first write
' an encrypted copy into the temp folder and send that copy, and downloads decrypt the fetched
' file in place with the caller's key. The general calls go to the first system flagged
' IsPrimaryUpload. If that call throws, they try the remaining systems in list order until one
' succeeds. The specific-system calls go straight to the instance that AddSystem stored for the
' enum value, with no fallback. Each operation has a synchronous form that returns its event args,
' and an Async form that runs the same worker on a new thread and reports only through the
' matching event.
Imports System.IO

Public Class CloudStorage

#Region "Properties"
    ''' <summary>
    ''' The order of this list is the order in which fallbacks are tried.
    ''' </summary>
    Private _StorageSystems As New List(Of ICloudFileStorage)
    Public Property StorageSystems() As List(Of ICloudFileStorage)
        Get
            Return _StorageSystems
        End Get
        Set(ByVal value As List(Of ICloudFileStorage))
            ' Replacing the list leaves _Rackspace and _AmazonS3 untouched, so GetSystem keeps
            ' returning whatever AddSystem last stored, even if that instance is no longer in the
            ' list.
            _StorageSystems = value
        End Set
    End Property
    ''' <summary>
    ''' Filled only by AddSystem, with one slot per enum value: registering a second system of the
    ''' same type overwrites the slot, while both instances stay in the fallback list.
    ''' </summary>
    Private _Rackspace As RackspaceCloudFileStorage
    Private _AmazonS3 As AwsS3Storage
#End Region


#Region "Private Functions"

    ''' <summary>
    ''' Returns the first primary in list order, or Nothing when none is flagged. A Nothing here
    ''' makes the general transfer call throw inside its Try, which sends the work straight to the
    ''' fallbacks.
    ''' </summary>
    Private Function GetMainStorageSystem() As ICloudFileStorage
        Return (From s In _StorageSystems Where s.IsPrimaryUpload
            Select s).FirstOrDefault()
    End Function

    ''' <summary>
    ''' Excludes every primary, so a second system flagged primary is never used by the general
    ''' calls.
    ''' </summary>
    Private Function GetSecondarySystems() As List(Of ICloudFileStorage)
        Return (From s In _StorageSystems Where Not s.IsPrimaryUpload
            Select s).ToList()
    End Function

#End Region
    ''' <summary>
    ''' Returns Nothing for a type never passed to AddSystem, and the specific-system workers then
    ''' fail on their first member call.
    ''' </summary>
    Public Function GetSystem(s As CloudStorageSystems) As ICloudFileStorage
        Select Case s
            Case CloudStorageSystems.AmazonS3
                Return _AmazonS3
            Case CloudStorageSystems.RackspaceCloudFiles
                Return _Rackspace
        End Select
        Return Nothing
    End Function

    ''' <summary>
    ''' Does two things: it appends s to the fallback list and records it under stype. The list is
    ''' recreated if the property setter left it Nothing.
    ''' </summary>
    Public Sub AddSystem(s As ICloudFileStorage, stype As CloudStorageSystems)
        If _StorageSystems Is Nothing Then _StorageSystems = New List(Of ICloudFileStorage)
        _StorageSystems.Add(s)
        Select Case stype
            Case CloudStorageSystems.AmazonS3
                _AmazonS3 = s
            Case CloudStorageSystems.RackspaceCloudFiles
                _Rackspace = s
        End Select
    End Sub

#Region "Download Methods"
    ''' <summary>
    ''' Raised only by the Async variants, on the worker thread, after the file has been decrypted.
    ''' </summary>
    Public Event FileDownloaded As EventHandler(Of FileDownloadedFromCloudEventArgs)

#Region "Download One File"
    ''' <summary>
    ''' Bundles the inputs into one object because Thread.Start passes a single argument, which lets
    ''' the sync and async paths share one worker.
    ''' </summary>
    Private Class DownloadFileThreadArgs
        Public SaveToDirectory As String
        Public FilenameOnRecord As String
        Public AccountUniqueId As String
        Public PrivateKey As Byte()
        Public IsAsync As Boolean
    End Class

    ''' <summary>
    ''' Tries the primary first, then each secondary in order until one download returns without
    ''' throwing, then decrypts the returned file in place.
    ''' </summary>
    Private Function DownloadFileThread(args As DownloadFileThreadArgs) As FileDownloadedFromCloudEventArgs
        Dim mainstorage As ICloudFileStorage = GetMainStorageSystem()
        Dim e As FileDownloadedFromCloudEventArgs = Nothing
        Try
            e = mainstorage.DownloadFile(args.SaveToDirectory, args.FilenameOnRecord, args.AccountUniqueId)
        Catch ex As Exception
            ' Starts as True so that, with no secondaries, the loop is skipped and the primary's
            ' exception is rethrown.
            Dim retried As Boolean = True
            For Each s In GetSecondarySystems()
                ' Reset for each attempt; the Catch sets it back to True when this system also
                ' throws, and the first success leaves it False and ends the loop.
                retried = False
                Try
                    e = s.DownloadFile(args.SaveToDirectory, args.FilenameOnRecord, args.AccountUniqueId)
                Catch
                    retried = True
                End Try
                If retried = False Then Exit For
            Next
            ' Still True only when every secondary failed or none exist. The caller then sees the
            ' primary's original error, not the last secondary's.
            If retried Then
                Throw ex
            End If
        End Try
        ' Decryption runs on whichever system's file came back. It sits outside the Try, so a
        ' decryption error escapes even though the download succeeded.
        GalvaVel.CloudStorageEncryption.DecryptFile(args.PrivateKey, e.LocalFilename)
        ' Sync callers get e as the return value, so the event is raised only on the threaded
        ' path.
        If args.IsAsync Then
            RaiseEvent FileDownloaded(Me, e)
        End If
        Return e
    End Function

    Public Function DownloadFile(SaveToDirectory As String, FilenameOnRecord As String, AccountUniqueId As String, PrivateKey As Byte()) As FileDownloadedFromCloudEventArgs
        Return DownloadFileThread(New DownloadFileThreadArgs() With {
                            .SaveToDirectory = SaveToDirectory,
                            .AccountUniqueId = AccountUniqueId,
                            .FilenameOnRecord = FilenameOnRecord,
                            .PrivateKey = PrivateKey,
                            .IsAsync = False})
    End Function

    Public Sub DownloadFileAsync(SaveToDirectory As String, FilenameOnRecord As String, AccountUniqueId As String, PrivateKey As Byte())
        ' The Function worker is bound to the thread's start delegate and its return value is
        ' dropped, so FileDownloaded is the only way the result reaches the caller.
        Dim t As New Threading.Thread(AddressOf DownloadFileThread)
        t.Start(New DownloadFileThreadArgs() With {
                            .SaveToDirectory = SaveToDirectory,
                            .AccountUniqueId = AccountUniqueId,
                            .FilenameOnRecord = FilenameOnRecord,
                            .PrivateKey = PrivateKey,
                            .IsAsync = True})
    End Sub
#End Region

#Region "DownloadFileFromSpecficSystem"
    Private Class DownloadFileSpecificSystemThreadArgs
        Public SaveToDirectory As String
        Public FilenameOnRecord As String
        Public AccountUniqueId As String
        Public PrivateKey As Byte()
        Public SpecificSystem As CloudStorageSystems
        Public IsAsync As Boolean
    End Class

    ''' <summary>
    ''' One system and no fallback: any error from the chosen system propagates unchanged.
    ''' </summary>
    Private Function DownloadFileSpecificSystemThread(args As DownloadFileSpecificSystemThreadArgs) As FileDownloadedFromCloudEventArgs
        Dim mainstorage As ICloudFileStorage = GetSystem(args.SpecificSystem)
        Dim e As FileDownloadedFromCloudEventArgs = Nothing
        e = mainstorage.DownloadFile(args.SaveToDirectory, args.FilenameOnRecord, args.AccountUniqueId)
        GalvaVel.CloudStorageEncryption.DecryptFile(args.PrivateKey, e.LocalFilename)
        If args.IsAsync Then
            RaiseEvent FileDownloaded(Me, e)
        End If
        Return e
    End Function

    Public Function DownloadFileFromSpecificSystem(SaveToDirectory As String, FilenameOnRecord As String, AccountUniqueId As String, PrivateKey As Byte(), FileSystem As CloudStorageSystems) As FileDownloadedFromCloudEventArgs
        Return DownloadFileSpecificSystemThread(New DownloadFileSpecificSystemThreadArgs() With {
                            .AccountUniqueId = AccountUniqueId,
                            .FilenameOnRecord = FilenameOnRecord,
                            .IsAsync = False,
                            .PrivateKey = PrivateKey,
                            .SaveToDirectory = SaveToDirectory,
                            .SpecificSystem = FileSystem})
    End Function

    Public Sub DownloadFileFromSpecificSystemAsync(SaveToDirectory As String, FilenameOnRecord As String, AccountUniqueId As String, PrivateKey As Byte(), FileSystem As CloudStorageSystems)
        Dim t As New Threading.Thread(AddressOf DownloadFileSpecificSystemThread)
        t.Start(New DownloadFileSpecificSystemThreadArgs() With {
                            .AccountUniqueId = AccountUniqueId,
                            .FilenameOnRecord = FilenameOnRecord,
                            .IsAsync = True,
                            .PrivateKey = PrivateKey,
                            .SaveToDirectory = SaveToDirectory,
                            .SpecificSystem = FileSystem})
    End Sub
#End Region

#Region "Download Metadata"
    Public Event MetadataDownloaded As EventHandler(Of MetadataDownloadedFromCloudEventArgs)

    Private Class DownloadMetaDataThreadArgs
        Public FilenameOnRecord As String
        Public AccountUniqueId As String
        Public IsAsync As Boolean
    End Class

    ''' <summary>
    ''' Uses the same primary-then-secondaries fallback as DownloadFileThread but does no
    ''' decryption. The interface call takes the account id before the filename, the reverse of the
    ''' order in the public DownloadMetadata.
    ''' </summary>
    Private Function DownloadMetadataThread(args As DownloadMetaDataThreadArgs) As MetadataDownloadedFromCloudEventArgs
        Dim mainstorage As ICloudFileStorage = GetMainStorageSystem()
        Dim e As MetadataDownloadedFromCloudEventArgs = Nothing
        Try
            e = mainstorage.DownloadMetadata(args.AccountUniqueId, args.FilenameOnRecord)
        Catch ex As Exception
            Dim retried As Boolean = True
            For Each s In GetSecondarySystems()
                retried = False
                Try
                    e = s.DownloadMetadata(args.AccountUniqueId, args.FilenameOnRecord)
                Catch ex2 As Exception
                    retried = True
                End Try
                If retried = False Then Exit For
            Next
            If retried Then
                Throw ex
            End If
        End Try

        If args.IsAsync Then
            RaiseEvent MetadataDownloaded(Me, e)
        End If
        Return e
    End Function

    Public Function DownloadMetadata(FilenameOnRecord As String, AccountUniqueId As String) As MetadataDownloadedFromCloudEventArgs
        Return DownloadMetadataThread(New DownloadMetaDataThreadArgs() With {
            .AccountUniqueId = AccountUniqueId,
            .FilenameOnRecord = FilenameOnRecord,
            .IsAsync = False})
    End Function

    Public Sub DownloadMetadataAsync(FilenameOnRecord As String, AccountUniqueId As String)
        Dim t As New Threading.Thread(AddressOf DownloadMetadataThread)
        t.Start(New DownloadMetaDataThreadArgs() With {
            .AccountUniqueId = AccountUniqueId,
            .FilenameOnRecord = FilenameOnRecord,
            .IsAsync = True})
    End Sub

#End Region

#End Region

#Region "Upload Methods"

    ''' <summary>
    ''' FileUploaded is raised only by the Async upload variants, after an upload succeeds and the
    ''' key has been attached to the args.
    ''' </summary>
    Public Event FileUploaded As EventHandler(Of FileUploadedToCloudEventArgs)
    Public Event FileDeleted As EventHandler(Of FileDeletedFromCloudEventArgs)

#Region "Upload to All Systems"
    Private Class UploadFileThreadArgs
        Public LocalFileName As String
        Public FilenameOnRecord As String
        Public AccountUniqueId As String
        Public PrivateKey As Byte()
        Public MetaData As CloudStorageMetadata
        Public IsAsync As Boolean
    End Class

    ''' <summary>
    ''' For C:\data\report.pdf, the encrypted copy is written to the temp folder as report.pdf, and
    ''' that temp path is what every storage system receives.
    ''' </summary>
    Private Function UploadFileThread(args As UploadFileThreadArgs) As FileUploadedToCloudEventArgs

        Dim mainstorage As ICloudFileStorage = GetMainStorageSystem()

        'Encrypt file
        Dim newfilename As String = System.IO.Path.Combine(IO.Path.GetTempPath(), System.IO.Path.GetFileName(args.LocalFileName))
        ' Encryption runs once, before the Try, so an encryption error is never retried on other
        ' systems and every fallback sends the same encrypted file.
        CloudStorageEncryption.EncryptFile(args.LocalFileName, args.PrivateKey, newfilename)
        Dim e As FileUploadedToCloudEventArgs = Nothing
        Try
            ' GetMetaData builds a fresh collection for each attempt, so a system that alters it
            ' cannot affect the next attempt.
            e = mainstorage.UploadFile(args.FilenameOnRecord, newfilename, args.AccountUniqueId, args.MetaData.GetMetaData())
        Catch ex As Exception
            Dim retried As Boolean = True
            For Each s In GetSecondarySystems()
                retried = False
                Try
                    e = s.UploadFile(args.FilenameOnRecord, newfilename, args.AccountUniqueId, args.MetaData.GetMetaData())
                Catch
                    retried = True
                End Try
                If retried = False Then Exit For
            Next
            If retried Then
                Throw ex
            End If
        End Try
        ' The key is copied onto the result so that FileUploaded handlers, which get nothing else
        ' from the call, know which key encrypted the file.
        e.PrivateKey = args.PrivateKey
        If args.IsAsync Then
            RaiseEvent FileUploaded(Me, e)
        End If
        Return e
    End Function

    Public Function UploadFile(LocalFilename As String, FilenameOnRecord As String, AccountUniqueId As String, PrivateKey As Byte(), MetaData As CloudStorageMetadata) As FileUploadedToCloudEventArgs
        Return UploadFileThread(New UploadFileThreadArgs() With {
            .AccountUniqueId = AccountUniqueId,
            .FilenameOnRecord = FilenameOnRecord,
            .IsAsync = False,
            .LocalFileName = LocalFilename,
            .MetaData = MetaData,
            .PrivateKey = PrivateKey})
    End Function

    Public Sub UploadFileAsync(LocalFilename As String, FilenameOnRecord As String, AccountUniqueId As String, PrivateKey As Byte(), MetaData As CloudStorageMetadata)
        Dim t As New Threading.Thread(AddressOf UploadFileThread)
        t.Start(New UploadFileThreadArgs() With {
            .AccountUniqueId = AccountUniqueId,
            .FilenameOnRecord = FilenameOnRecord,
            .IsAsync = True,
            .LocalFileName = LocalFilename,
            .MetaData = MetaData,
            .PrivateKey = PrivateKey})
    End Sub
#End Region

#Region "Upload To Specific System"
    Private Class UploadFileSpecificSystemThreadArgs
        Public LocalFilename As String
        Public FilenameOnRecord As String
        Public AccountUniqueId As String
        Public PrivateKey As Byte()
        Public MetaData As CloudStorageMetadata
        Public SpecificSystem As CloudStorage.CloudStorageSystems
        Public IsAsync As Boolean
    End Class

    ''' <summary>
    ''' Same encrypt-to-temp step as UploadFileThread, but it targets one system with no fallback,
    ''' so an upload error reaches the caller directly.
    ''' </summary>
    Private Function UploadFileSpecificSystemThread(args As UploadFileSpecificSystemThreadArgs) As FileUploadedToCloudEventArgs

        Dim cureentsystem As ICloudFileStorage = GetSystem(args.SpecificSystem)

        'Encrypt file
        Dim newfilename As String = System.IO.Path.Combine(IO.Path.GetTempPath(), System.IO.Path.GetFileName(args.LocalFilename))
        CloudStorageEncryption.EncryptFile(args.LocalFilename, args.PrivateKey, newfilename)
        Dim e As FileUploadedToCloudEventArgs = Nothing
        e = cureentsystem.UploadFile(args.FilenameOnRecord, newfilename, args.AccountUniqueId, args.MetaData.GetMetaData())
        e.PrivateKey = args.PrivateKey
        If args.IsAsync Then
            RaiseEvent FileUploaded(Me, e)
        End If
        Return e
    End Function

    Public Function UploadFileSpecificSystem(LocalFilename As String, FilenameOnRecord As String, AccountUniqueId As String, PrivateKey As Byte(), MetaData As CloudStorageMetadata, SpecificSystem As CloudStorageSystems) As FileUploadedToCloudEventArgs
        Return UploadFileSpecificSystemThread(New UploadFileSpecificSystemThreadArgs() With {
            .AccountUniqueId = AccountUniqueId,
            .FilenameOnRecord = FilenameOnRecord,
            .IsAsync = False,
            .LocalFilename = LocalFilename,
            .MetaData = MetaData,
            .PrivateKey = PrivateKey,
            .SpecificSystem = SpecificSystem})
    End Function

    Public Sub UploadFileSpecificSystemAsync(LocalFilename As String, FilenameOnRecord As String, AccountUniqueId As String, PrivateKey As Byte(), MetaData As CloudStorageMetadata, SpecificSystem As CloudStorageSystems)
        Dim t As New Threading.Thread(AddressOf UploadFileSpecificSystemThread)
        t.Start(New UploadFileSpecificSystemThreadArgs() With {
            .AccountUniqueId = AccountUniqueId,
            .FilenameOnRecord = FilenameOnRecord,
            .IsAsync = True,
            .LocalFilename = LocalFilename,
            .MetaData = MetaData,
            .PrivateKey = PrivateKey,
            .SpecificSystem = SpecificSystem})
    End Sub
#End Region
#End Region

    ''' <summary>
    ''' Only these two values are mapped by GetSystem and AddSystem; a new member needs a case in
    ''' both, or lookups for it return Nothing.
    ''' </summary>
    Public Enum CloudStorageSystems
        RackspaceCloudFiles
        AmazonS3
    End Enum


#Region "util functions"
    ''' <summary>
    ''' Generates a MD5 Hash for the file specified and returns it as a String
    ''' </summary>
    ''' <param name="LocalFilename"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetMd5Hash(ByVal LocalFilename As String) As String

        ' The provider is created only when the file exists, and Finally clears it on both the
        ' return path and the exception path.
        Dim hash As System.Security.Cryptography.MD5CryptoServiceProvider = Nothing

        Try
            If System.IO.File.Exists(LocalFilename) = True Then
                hash = New System.Security.Cryptography.MD5CryptoServiceProvider
                ' The 16-byte digest fits the Guid byte-array constructor, giving the 8-4-4-4-12
                ' Guid text. Guid stores its first three groups little-endian, so a digest
                ' starting 01 02 03 04 prints as 04030201-…, not in plain hex order.
                Dim md5Bytes As New Guid(hash.ComputeHash(System.IO.File.ReadAllBytes(LocalFilename)))
                Return md5Bytes.ToString()
            End If
        Finally
            If Not hash Is Nothing Then
                hash.Clear()
                hash = Nothing
            End If
        End Try


        ' Reached only when the file does not exist; read or hash errors propagate instead.
        Return String.Empty
    End Function

#End Region


End Class
