Imports System.Threading
Imports System.IO
Imports System.IO.Path
Imports System.Security.Cryptography

''' <summary>
''' Holds the registered storage systems and runs every transfer against them. Files are encrypted
''' with the caller's key before upload. After download they are decrypted at the path the storage
''' system reported.
''' </summary>
Public Class CloudStorage
    Public Enum CloudStorageSystems
        ''' <summary>
        ''' Fixed at 0, so an unset SourceSystem reads as RackspaceCloudFiles.
        ''' </summary>
        RackspaceCloudFiles = 0
        AmazonS3 = 1
        Local = 2
    End Enum
    Dim _StorageSystems As New List(Of ICloudFileStorage)

    ''' <summary>
    ''' The fallback loops try the secondary systems in the order of this list.
    ''' </summary>
    Public Property StorageSystems() As List(Of ICloudFileStorage)
        Get
            Return _StorageSystems
        End Get
        Set(value As List(Of ICloudFileStorage))
            _StorageSystems = value
        End Set
    End Property

    Private _Rackspace As RackspaceCloudFileStorage
    ''' <summary>
    ''' Returns the first system flagged IsPrimaryUpload, or Nothing when none is flagged. If two
    ''' are flagged, only the earlier one is ever used. The later one is also left out of the
    ''' secondaries, so it is never tried.
    ''' </summary>
    Private Function GetMainStorageSystem() As ICloudFileStorage
        Return (From q In _StorageSystems Where q.IsPrimaryUpload = True).FirstOrDefault
    End Function

    ''' <summary>
    ''' Returns every system not flagged as primary, in registration order. This is the fallback
    ''' order.
    ''' </summary>
    Private Function GetSecondarySystems() As List(Of ICloudFileStorage)
        Return (From q In _StorageSystems Where q.IsPrimaryUpload = False).ToList
    End Function

    ''' <summary>
    ''' Only RackspaceCloudFiles maps to a system. AmazonS3 and any other value give Nothing, and
    ''' the specific-system calls then fail on that Nothing reference.
    ''' </summary>
    Public Function GetSystem(ByVal s As CloudStorageSystems) As ICloudFileStorage
        Select Case s
            Case CloudStorageSystems.RackspaceCloudFiles
                Return _Rackspace
        End Select
        Return Nothing
    End Function


    ''' <summary>
    ''' Every system goes into the list whatever its type. A Rackspace entry also becomes the one
    ''' GetSystem returns, and a later Rackspace registration replaces it there. A Nothing list is
    ''' recreated first, so this still works after StorageSystems was set to Nothing.
    ''' </summary>
    Public Sub AddSystem(ByVal s As ICloudFileStorage, ByVal stype As CloudStorageSystems)
        If _StorageSystems Is Nothing Then _StorageSystems = New List(Of ICloudFileStorage)
        _StorageSystems.Add(s)
        Select Case stype
            Case CloudStorageSystems.RackspaceCloudFiles
                _Rackspace = s
        End Select

    End Sub

#Region "File download"

    ''' <summary>
    ''' Packs the parameters into one object so the same method can serve both the direct call and
    ''' the worker thread.
    ''' </summary>
    Private Class DownloadFileThreadArgs
        Public SaveToDirectory As String
        Public FilenameOnRecord As String
        Public AccountUniqueId As String
        Public PrivateKey() As Byte
        Public IsAsync As Boolean
    End Class

    ''' <summary>
    ''' Tries the primary system first, then each secondary in order until one succeeds.
    ''' </summary>
    Private Function DownloadFileThread(ByVal args As DownloadFileThreadArgs) As FileDownloadedFromCloudEventArgs
        Dim m As ICloudFileStorage = GetMainStorageSystem()
        Dim args2 As FileDownloadedFromCloudEventArgs = Nothing
        ' When no system is primary, m is Nothing and this call throws, which sends the request
        ' straight to the secondaries.
        Try
            args2 = m.DownloadFile(args.SaveToDirectory, args.FilenameOnRecord, args.AccountUniqueId)
        Catch ex As Exception
            ' f means the download is still failing. It starts True so that, with no secondaries,
            ' the primary's exception is rethrown. Each attempt clears it and sets it again on
            ' failure, so the loop stops at the first success.
            Dim f As Boolean = True
            For Each a In GetSecondarySystems()
                f = False
                Try
                    args2 = a.DownloadFile(args.SaveToDirectory, args.FilenameOnRecord, args.AccountUniqueId)
                Catch
                    f = True
                End Try
                If f = False Then Exit For
            Next
            ' Only the primary's exception surfaces; failures from the secondaries are discarded.
            If f Then Throw ex

        End Try

        ' Decryption runs once, after whichever system delivered the file.
        CloudStorageEncryption.DecryptFile(args.PrivateKey, args2.LocalFilename)
        ' The event is raised only when IsAsync is set. Direct callers get the same object as the
        ' return value.
        If args.IsAsync Then
            RaiseEvent FileDownloaded(Me, args2)
        End If
        Return args2
    End Function


    Public Event FileDownloaded As EventHandler(Of FileDownloadedFromCloudEventArgs)

    Public Event FileDeleted As EventHandler(Of FileDeletedFromCloudEventArgs)

    ''' <summary>
    ''' Download a file from rackspace into a directory
    ''' </summary>
    ''' <param name="SaveToDirectory">Directory to save file to</param>
    ''' <param name="FilenameOnRecord">The filename that is in the permanent record associated with the file upload event.  In the database, or whereever you have chosen to risk the record</param>
    ''' <param name="AccountUniqueId">The unique account identifier.  It will typically be a composition of (business entity unique code) + '_' + (CustomerFileNumber)</param>
    Public Function DownloadFile(ByVal SaveToDirectory As String, ByVal FilenameOnRecord As String, ByVal AccountUniqueId As String, ByVal PrivateKey() As Byte) As FileDownloadedFromCloudEventArgs
        Return DownloadFileThread(New DownloadFileThreadArgs() With {.SaveToDirectory = SaveToDirectory, .AccountUniqueId = AccountUniqueId, .FilenameOnRecord = FilenameOnRecord, .PrivateKey = PrivateKey, .IsAsync = False})
    End Function

    ''' <summary>
    ''' Download a file from rackspace into a directory
    ''' </summary>
    ''' <param name="SaveToDirectory">Directory to save file to</param>
    ''' <param name="FilenameOnRecord">The filename that is in the permanent record associated with the file upload event.  In the database, or whereever you have chosen to risk the record</param>
    ''' <param name="AccountUniqueId">The unique account identifier.  It will typically be a composition of (business entity unique code) + '_' + (CustomerFileNumber)</param>
    Public Sub DownloadFileAsync(ByVal SaveToDirectory As String, ByVal FilenameOnRecord As String, ByVal AccountUniqueId As String, ByVal PrivateKey() As Byte)
        ' The worker's return value is discarded, and exceptions thrown on the worker are not
        ' caught here.
        Dim worker As New Thread(AddressOf DownloadFileThread)
        worker.Start(New DownloadFileThreadArgs() With {.SaveToDirectory = SaveToDirectory, .AccountUniqueId = AccountUniqueId, .FilenameOnRecord = FilenameOnRecord, .PrivateKey = PrivateKey, .IsAsync = False})
    End Sub

#End Region

#Region "File download from specific system"

    Private Class DownloadFileSpecificSystemThreadArgs
        Public SaveToDirectory As String
        Public FilenameOnRecord As String
        Public AccountUniqueId As String
        Public PrivateKey() As Byte
        Public SpecificSystem As CloudStorageSystems
        Public IsAsync As Boolean
    End Class

    ''' <summary>
    ''' There is no fallback here. Only the named system is tried, and its exceptions reach the
    ''' caller unchanged.
    ''' </summary>
    Private Function DownloadFileSpecificSystemThread(ByVal args As DownloadFileSpecificSystemThreadArgs) As FileDownloadedFromCloudEventArgs
        Dim s As ICloudFileStorage = GetSystem(args.SpecificSystem)

        Dim args2 As FileDownloadedFromCloudEventArgs = Nothing

        args2 = s.DownloadFile(args.SaveToDirectory, args.FilenameOnRecord, args.AccountUniqueId)

        CloudStorageEncryption.DecryptFile(args.PrivateKey, args2.LocalFilename)
        If args.IsAsync Then
            RaiseEvent FileDownloaded(Me, args2)
        End If

        Return args2
    End Function


    ''' <summary>
    ''' Download a file from a specific rackspace system into a directory
    ''' </summary>
    ''' <param name="SaveToDirectory">Directory to save file to</param>
    ''' <param name="FilenameOnRecord">The filename that is in the permanent record associated with the file upload event.  In the database, or whereever you have chosen to risk the record</param>
    ''' <param name="AccountUniqueId">The unique account identifier.  It will typically be a composition of (business entity unique code) + '_' + (CustomerFileNumber)</param>
    Public Function DownloadFileFromSpecificSystem(ByVal SaveToDirectory As String, ByVal FilenameOnRecord As String, ByVal AccountUniqueId As String, ByVal PrivateKey() As Byte, ByVal FileSystem As CloudStorageSystems) As FileDownloadedFromCloudEventArgs
        Return DownloadFileSpecificSystemThread(New DownloadFileSpecificSystemThreadArgs() With {.AccountUniqueId = AccountUniqueId, .FilenameOnRecord = FilenameOnRecord, .IsAsync = False, .PrivateKey = PrivateKey, .SaveToDirectory = SaveToDirectory, .SpecificSystem = FileSystem})
    End Function

    ''' <summary>
    ''' Download a file from a specific rackspace system into a directory
    ''' </summary>
    ''' <param name="SaveToDirectory">Directory to save file to</param>
    ''' <param name="FilenameOnRecord">The filename that is in the permanent record associated with the file upload event.  In the database, or whereever you have chosen to risk the record</param>
    ''' <param name="AccountUniqueId">The unique account identifier.  It will typically be a composition of (business entity unique code) + '_' + (CustomerFileNumber)</param>
    Public Sub DownloadFileFromSpecificSystemAsync(ByVal SaveToDirectory As String, ByVal FilenameOnRecord As String, ByVal AccountUniqueId As String, ByVal PrivateKey() As Byte, ByVal FileSystem As CloudStorageSystems)
        Dim worker As New Thread(AddressOf DownloadFileSpecificSystemThread)
        worker.Start(New DownloadFileSpecificSystemThreadArgs() With {.AccountUniqueId = AccountUniqueId, .FilenameOnRecord = FilenameOnRecord, .IsAsync = False, .PrivateKey = PrivateKey, .SaveToDirectory = SaveToDirectory, .SpecificSystem = FileSystem})
    End Sub
#End Region

#Region "Download meta data"
    Private Class DownloadMetaDataThreadArgs
        Public FilenameOnRecord As String
        Public AccountUniqueId As String
        Public IsAsync As Boolean
    End Class


    ''' <summary>
    ''' Uses the same primary-then-secondaries order as file download. Metadata is returned as
    ''' stored, with no decryption.
    ''' </summary>
    Private Function DownloadMetadataThread(ByVal args As DownloadMetaDataThreadArgs) As MetadataDownloadedFromCloudEventArgs
        Dim s As ICloudFileStorage = GetMainStorageSystem()
        Dim args2 As MetadataDownloadedFromCloudEventArgs = Nothing
        Try
            args2 = s.DownloadMetadata(args.AccountUniqueId, args.FilenameOnRecord)

        Catch ex As Exception
            ' f has the same meaning as in DownloadFileThread: still failing, and True when there
            ' are no secondaries.
            Dim f As Boolean = True
            For Each a In GetSecondarySystems()
                f = False
                Try
                    args2 = a.DownloadMetadata(args.AccountUniqueId, args.FilenameOnRecord)
                Catch ex2 As Exception
                    f = True
                End Try
                If f = False Then Exit For
            Next
            If f Then Throw ex

        End Try

        If args.IsAsync Then
            RaiseEvent MetadataDownloaded(Me, args2)
        End If

        Return args2
    End Function

    Public Event MetadataDownloaded As EventHandler(Of MetadataDownloadedFromCloudEventArgs)


    ''' <summary>
    ''' Download the metadata of a file from rackspace
    ''' </summary>
    ''' <param name="FilenameOnRecord">The filename that will be in the permanent record associated with the file upload event.  In the database, or whereever you have chosen to risk the record</param>
    ''' <param name="AccountUniqueId">The unique account identifier.  It will typically be a composition of (business entity unique code) + '_' + (CustomerFileNumber)</param>
    Public Function DownloadMetadata(ByVal FilenameOnRecord As String, ByVal AccountUniqueId As String) As MetadataDownloadedFromCloudEventArgs
        Return DownloadMetadataThread(New DownloadMetaDataThreadArgs() With {.AccountUniqueId = AccountUniqueId, .FilenameOnRecord = FilenameOnRecord, .IsAsync = False})
    End Function


    ''' <summary>
    ''' Download the metadata of a file from rackspace
    ''' </summary>
    ''' <param name="FilenameOnRecord">The filename that will be in the permanent record associated with the file upload event.  In the database, or whereever you have chosen to risk the record</param>
    ''' <param name="AccountUniqueId">The unique account identifier.  It will typically be a composition of (business entity unique code) + '_' + (CustomerFileNumber)</param>
    Public Sub DownloadMetadataAsync(ByVal FilenameOnRecord As String, ByVal AccountUniqueId As String)
        Dim worker As New Thread(AddressOf DownloadMetadataThread)
        worker.Start(New DownloadMetaDataThreadArgs() With {.AccountUniqueId = AccountUniqueId, .FilenameOnRecord = FilenameOnRecord, .IsAsync = True})
    End Sub
#End Region

#Region "File upload"
    Private Class UploadFileThreadArgs
        Public LocalFileName As String
        Public FilenameOnRecord As String
        Public AccountUniqueId As String
        Public PrivateKey() As Byte
        Public MetaData As CloudStorageMetadata
        Public IsAsync As Boolean
    End Class

    ''' <summary>
    ''' Encrypts once, then offers the same encrypted temp file to the primary and, on failure, to
    ''' each secondary in turn.
    ''' </summary>
    Private Function UploadFileThread(ByVal args As UploadFileThreadArgs) As FileUploadedToCloudEventArgs
        Dim m As ICloudFileStorage = GetMainStorageSystem()
        Dim args2 As FileUploadedToCloudEventArgs = Nothing
        ' The encrypted copy goes to the temp directory under the source's bare file name. For
        ' example, C:\data\a.pdf becomes a.pdf in the temp path. Two uploads of files with the
        ' same name therefore share that path.
        Dim encryptedFilename = Path.Combine(Path.GetTempPath, Path.GetFileName(args.LocalFileName))
        CloudStorageEncryption.EncryptFile(args.LocalFileName, args.PrivateKey, encryptedFilename)

        Try
            ' GetMetaData gives each attempt its own copy of the collection. A Nothing MetaData
            ' makes every attempt fail, and the primary's exception is rethrown.
            args2 = m.UploadFile(args.FilenameOnRecord, encryptedFilename, args.AccountUniqueId, args.MetaData.GetMetaData)
        Catch ex As Exception
            Dim f As Boolean = True
            For Each a In GetSecondarySystems()
                f = False
                Try
                    args2 = a.UploadFile(args.FilenameOnRecord, encryptedFilename, args.AccountUniqueId, args.MetaData.GetMetaData)
                Catch
                    f = True
                End Try
                If f = False Then Exit For
            Next
            If f Then Throw ex

        End Try

        ' The result keeps its own copy of the key, so later changes to the caller's array do not
        ' reach it. An empty key copies as an empty array.
        args2.PrivateKey = New Byte(args.PrivateKey.Length - 1) {}
        Array.Copy(args.PrivateKey, args2.PrivateKey, args.PrivateKey.Length)

        If args.IsAsync Then

            RaiseEvent FileUploaded(Me, args2)
        End If
        Return args2
    End Function


    Public Event FileUploaded As EventHandler(Of FileUploadedToCloudEventArgs)

    ''' <summary>
    ''' Upload file to rackspace
    ''' </summary>
    ''' <param name="LocalFilename">The filename/path of the file to be uploaded.</param>
    ''' <param name="FilenameOnRecord">The filename that will be in the permanent record associated with the file upload event.  In the database, or whereever you have chosen to risk the record</param>
    ''' <param name="AccountUniqueId">The unique account identifier.  It will typically be a composition of (business entity unique code) + '_' + (CustomerFileNumber)</param>
    Public Function UploadFile(ByVal LocalFilename As String, ByVal FilenameOnRecord As String, ByVal AccountUniqueId As String, ByVal PrivateKey() As Byte, ByVal MetaData As CloudStorageMetadata) As FileUploadedToCloudEventArgs
        Return UploadFileThread(New UploadFileThreadArgs() With {.AccountUniqueId = AccountUniqueId, .FilenameOnRecord = FilenameOnRecord, .IsAsync = False, .LocalFileName = LocalFilename, .MetaData = MetaData, .PrivateKey = PrivateKey})
    End Function


    ''' <summary>
    ''' Upload file to rackspace
    ''' </summary>
    ''' <param name="LocalFilename">The filename/path of the file to be uploaded.</param>
    ''' <param name="FilenameOnRecord">The filename that will be in the permanent record associated with the file upload event.  In the database, or whereever you have chosen to risk the record</param>
    ''' <param name="AccountUniqueId">The unique account identifier.  It will typically be a composition of (business entity unique code) + '_' + (CustomerFileNumber)</param>
    Public Sub UploadFileAsync(ByVal LocalFilename As String, ByVal FilenameOnRecord As String, ByVal AccountUniqueId As String, ByVal PrivateKey() As Byte, ByVal MetaData As CloudStorageMetadata)
        Dim worker As New Thread(AddressOf UploadFileThread)
        worker.Start(New UploadFileThreadArgs() With {.AccountUniqueId = AccountUniqueId, .FilenameOnRecord = FilenameOnRecord, .IsAsync = False, .LocalFileName = LocalFilename, .MetaData = MetaData, .PrivateKey = PrivateKey})

    End Sub

#End Region

#Region "File upload to a specific system"

    Private Class UploadFileSpecificSystemThreadArgs
        Public LocalFilename As String
        Public FilenameOnRecord As String
        Public AccountUniqueId As String
        Public PrivateKey() As Byte
        Public MetaData As CloudStorageMetadata
        Public SpecificSystem As CloudStorageSystems
        Public IsAsync As Boolean
    End Class

    ''' <summary>
    ''' There is no fallback and no handling here. Exceptions from encryption or from the chosen
    ''' system go straight to the caller.
    ''' </summary>
    Private Function UploadFileSpecificSystemThread(ByVal args As UploadFileSpecificSystemThreadArgs) As FileUploadedToCloudEventArgs
        Dim s As ICloudFileStorage = GetSystem(args.SpecificSystem)
        Dim retval As FileUploadedToCloudEventArgs = Nothing

        Dim encryptedFilename = Path.Combine(Path.GetTempPath, Path.GetFileName(args.LocalFilename))
        CloudStorageEncryption.EncryptFile(args.LocalFilename, args.PrivateKey, encryptedFilename)

        retval = s.UploadFile(args.FilenameOnRecord, encryptedFilename, args.AccountUniqueId, args.MetaData.GetMetaData)

        retval.PrivateKey = New Byte(args.PrivateKey.Length - 1) {}
        Array.Copy(args.PrivateKey, retval.PrivateKey, args.PrivateKey.Length)

        If args.IsAsync Then


            RaiseEvent FileUploaded(Me, retval)
        End If
        Return retval
    End Function


    ''' <summary>
    ''' Upload file to rackspace
    ''' </summary>
    ''' <param name="LocalFilename">The filename/path of the file to be uploaded.</param>
    ''' <param name="FilenameOnRecord">The filename that will be in the permanent record associated with the file upload event.  In the database, or whereever you have chosen to risk the record</param>
    ''' <param name="AccountUniqueId">The unique account identifier.  It will typically be a composition of (business entity unique code) + '_' + (CustomerFileNumber)</param>
    Public Function UploadFileSpecificSystem(ByVal LocalFilename As String, ByVal FilenameOnRecord As String, ByVal AccountUniqueId As String, ByVal PrivateKey() As Byte, ByVal MetaData As CloudStorageMetadata, ByVal SpecificSystem As CloudStorageSystems) As FileUploadedToCloudEventArgs
        Return UploadFileSpecificSystemThread(New UploadFileSpecificSystemThreadArgs() With {.AccountUniqueId = AccountUniqueId, .FilenameOnRecord = FilenameOnRecord, .IsAsync = False, .LocalFilename = LocalFilename, .MetaData = MetaData, .PrivateKey = PrivateKey, .SpecificSystem = SpecificSystem})
    End Function

    ''' <summary>
    ''' Upload file to rackspace
    ''' </summary>
    ''' <param name="LocalFilename">The filename/path of the file to be uploaded.</param>
    ''' <param name="FilenameOnRecord">The filename that will be in the permanent record associated with the file upload event.  In the database, or whereever you have chosen to risk the record</param>
    ''' <param name="AccountUniqueId">The unique account identifier.  It will typically be a composition of (business entity unique code) + '_' + (CustomerFileNumber)</param>
    Public Sub UploadFileSpecificSystemAsync(ByVal LocalFilename As String, ByVal FilenameOnRecord As String, ByVal AccountUniqueId As String, ByVal PrivateKey() As Byte, ByVal MetaData As CloudStorageMetadata, ByVal SpecificSystem As CloudStorageSystems)
        Dim worker As New Thread(AddressOf UploadFileSpecificSystemThread)
        worker.Start(New UploadFileSpecificSystemThreadArgs() With {.AccountUniqueId = AccountUniqueId, .FilenameOnRecord = FilenameOnRecord, .IsAsync = False, .LocalFilename = LocalFilename, .MetaData = MetaData, .PrivateKey = PrivateKey, .SpecificSystem = SpecificSystem})

    End Sub

#End Region

    ''' <summary>
    ''' Returns the file's MD5 formatted as a Guid string, or an empty string when the file does not
    ''' exist. The Guid constructor reads the first three groups little-endian. So digest bytes 00
    ''' 01 02 … 0F print as 03020100-0504-0706-0809-0a0b0c0d0e0f, not as the plain hex digest.
    ''' Compare stored values only with output of this same function.
    ''' </summary>
    Public Shared Function GetMd5Hash(ByVal LocalFilename As String) As String
        Dim m As MD5CryptoServiceProvider = Nothing
        Dim s As String = String.Empty
        Try
            If File.Exists(LocalFilename) = True Then
                m = New MD5CryptoServiceProvider()
                ' Reads the whole file into memory before hashing.
                Dim hash As New Guid(m.ComputeHash(File.ReadAllBytes(LocalFilename)))
                Return hash.ToString

            End If


        Finally
            ' Releases the provider even when reading or hashing throws.
            If m Is Nothing = False Then
                m.Clear()
                m = Nothing
            End If
        End Try
        Return s

    End Function

End Class
