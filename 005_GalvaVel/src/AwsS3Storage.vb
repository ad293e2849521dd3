' Stores, fetches and deletes account files in one fixed S3 bucket, turning an account id and a
' record filename into object keys through NormalizePath and BuildKey. Each operation has a
' synchronous public method and an Async variant. Both fill a small args object and hand it to a
' shared worker method, and the Async variant runs that worker on a new Thread. Initialize must be
' called first with an AwsConfiguration: every worker checks the flag it sets and builds a fresh
' client from its keys. Folders are zero-byte marker objects whose key ends in "/", and most S3
' failures go through CloudStorageExceptionTranslationThrower with the operation and inputs
' attached.
Imports System.Collections.Generic
Imports System.Collections.Specialized
Imports System.IO
Imports Amazon
Imports Amazon.S3
Imports Amazon.S3.Model
Imports System.Threading

Public Class AwsS3Storage
    Implements ICloudFileStorage

#Region " Private classes "

    ''' <summary>
    ''' Each ThreadArgs class puts one operation's inputs into a single object, because Thread.Start
    ''' passes exactly one argument to the worker. IsAsync tells the worker whether to raise its
    ''' completion event.
    ''' </summary>
    Private Class DeleteFolderThreadArgs
        Public IsAsync As Boolean
        Public AccountUniqueId As String
        Public FilenameOnRecord As String
    End Class

    Private Class CreateFolderThreadArgs
        Public IsAsync As Boolean
        Public AccountUniqueId As String
        Public Path As String
    End Class

    Private Class DeleteFileThreadArgs
        Public IsAsync As Boolean
        Public AccountUniqueId As String
        Public FilenameOnRecord As String
    End Class

    Private Class DownloadFileThreadArgs
        Public IsAsync As Boolean
        Public AccountUniqueId As String
        Public FilenameOnRecord As String
        Public SaveToDirectory As String
    End Class

    Private Class UploadFileThreadArgs
        Public IsAsync As Boolean
        Public FilenameOnRecord As String
        Public LocalFilename As String
        Public AccountUniqueId As String
        ''' <summary>
        ''' May be Nothing; the upload worker then sends no custom metadata.
        ''' </summary>
        Public MetaData As NameValueCollection
    End Class

    Private Class DownloadMetadataThreadArgs
        Public IsAsync As Boolean
        Public AccountUniqueId As String
        Public FilenameOnRecord As String
    End Class

    Private Class DeleteAllAccountArtifactsThreadArgs
        Public IsAsync As Boolean
        Public AccountUniqueId As String
    End Class

#End Region

#Region " Private variables and properties "

    ''' <summary>
    ''' Set by Initialize. CreateAmazonS3Client reads AccessKey and SecretAccessKey from it on every
    ''' call, so assigning a new value here affects only later requests.
    ''' </summary>
    Private _awsconfiguration As AwsConfiguration
    Public Property AwsConfiguration() As AwsConfiguration
        Get
            Return _awsconfiguration
        End Get

        Set(ByVal value As AwsConfiguration)
            _awsconfiguration = value
        End Set
    End Property

    ''' <summary>
    ''' Bucket name used by every request in this class; it does not come from the configuration.
    ''' </summary>
    Private _Bucket As String = "pelvodor"
    ''' <summary>
    ''' Becomes True in Initialize; ValidateCanCallFunction throws InvalidOperationException until
    ''' then.
    ''' </summary>
    Private _IsInitialized As Boolean = False

#End Region

#Region " ICloudFileStorage Implementation "

    ' Implement event handlers
    Public Event FolderCreated As EventHandler(Of FolderCreatedOnCloudEventArgs) Implements ICloudFileStorage.FolderCreated
    Public Event FolderDeleted As EventHandler(Of FolderDeletedFromCloudEventArgs) Implements ICloudFileStorage.FolderDeleted
    Public Event FileUploaded As EventHandler(Of FileUploadedToCloudEventArgs) Implements ICloudFileStorage.FileUploaded
    Public Event FileDeleted As EventHandler(Of FileDeletedFromCloudEventArgs) Implements ICloudFileStorage.FileDeleted
    Public Event FileDownloaded As EventHandler(Of FileDownloadedFromCloudEventArgs) Implements ICloudFileStorage.FileDownloaded
    Public Event MetadataDownloaded As EventHandler(Of MetadataDownloadedFromCloudEventArgs) Implements ICloudFileStorage.MetadataDownloaded
    Public Event AllAccountArtifactsDeleted As EventHandler(Of DeleteAllAccountArtifactsEventArgs) Implements ICloudFileStorage.AllAccountArtifactsDeleted


    ''' <summary>
    ''' Always reports that this storage is not the primary upload target.
    ''' </summary>
    Public Function IsPrimaryUpload() As Boolean Implements ICloudFileStorage.IsPrimaryUpload
        Return False
    End Function
#End Region

#Region " ICloudFileStorageImplementation "

    ''' <summary>
    ''' Normalizes the path so it can be used as a key
    ''' </summary>
    ''' <param name="AccountUniqueId"></param>
    ''' <param name="FilenameOnRecord"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function NormalizePath(ByVal AccountUniqueId As String, ByVal FilenameOnRecord As String) As String

        ' If the record name contains a period, it is treated as a file and only its directory
        ' part is kept; otherwise the whole value is treated as a folder path. A Nothing record
        ' name fails here with a NullReferenceException.
        Dim filename As String = FilenameOnRecord
        If FilenameOnRecord.Contains(".") Then
            filename = Path.GetDirectoryName(filename)
        End If

        ' if the file exists aside from the account unique id
        filename = filename.Replace("\", ".").Replace("/", ".")
        ' Separators become periods, so nested folders flatten into one prefix segment, and the
        ' result always ends in "/". Examples: ("A1","Reports/p1.pdf") gives "A1.Reports/",
        ' ("A1","p1.pdf") gives "A1/", and ("A1","Reports/Q1") gives "A1.Reports.Q1/".
        Return AccountUniqueId & If(filename.Length = 0, String.Empty, "." & filename) & "/"
    End Function

    ''' <summary>
    ''' Builds a key in aws.
    ''' </summary>
    ''' <param name="AccountUniqueId"></param>
    ''' <param name="FilenameOnRecord"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function BuildKey(ByVal AccountUniqueId As String, ByVal FilenameOnRecord As String) As String
        ' The prefix already ends in "/", so Path.Combine adds no separator:
        ' ("A1","Reports/p1.pdf") gives "A1.Reports/p1.pdf". For a name without a period, the last
        ' segment appears twice, e.g. ("A1","Reports/Q1") gives "A1.Reports.Q1/Q1".
        Return Path.Combine(NormalizePath(AccountUniqueId, FilenameOnRecord), Path.GetFileName(FilenameOnRecord))
    End Function

    Private Function CreateAmazonS3Client() As AmazonS3Client
        ' A new client is built for every operation, using the configured keys and a fixed US East
        ' 1 region. If Initialize received Nothing, this line raises a NullReferenceException even
        ' though the flag is set.
        Return New AmazonS3Client(Me.AwsConfiguration.AccessKey, Me.AwsConfiguration.SecretAccessKey, RegionEndpoint.USEast1)
    End Function

    Public Sub Initialize(ByVal configObject As Object) Implements ICloudFileStorage.Initialize
        ' DirectCast throws InvalidCastException for any other type, and in that case the flag
        ' stays False.
        Me.AwsConfiguration = DirectCast(configObject, AwsConfiguration)
        _IsInitialized = True
    End Sub

    ''' <summary>
    ''' Returns the full object key including the file name, not just the folder prefix.
    ''' </summary>
    Public Function CreateFolderName(ByVal AccountUniqueId As String, filenameOnRecord As String) As String Implements ICloudFileStorage.CreateFolderName
        Return BuildKey(AccountUniqueId, filenameOnRecord)
    End Function

    Private Sub ValidateCanCallFunction()
        If _IsInitialized = False Then
            Throw New InvalidOperationException("Must call initialize before using AwsS3Storage")
        End If
    End Sub

    Private Function PullCustomMetadataFields(ByVal rawAmazonMetadata As MetadataCollection) As NameValueCollection
        Dim nameValueCollection As New NameValueCollection()

        ' Keeps only user-defined entries, those whose key starts with "x-amz-meta-" in any letter
        ' case, and strips that prefix, so an entry stored as "x-amz-meta-author" comes back as
        ' "author".
        For Each header As String In rawAmazonMetadata.Keys
            If header.ToLower().StartsWith("x-amz-meta-") Then
                nameValueCollection.Add(header.Replace("x-amz-meta-", String.Empty), rawAmazonMetadata(header))
            End If
        Next

        Return nameValueCollection
    End Function

    ''' <summary>
    ''' 
    ''' </summary>
    ''' <param name="AccountUniqueId">
    ''' --Unique key for each account to segregate stuff--
    ''' ...merely serves as the first folder in the cloud
    ''' </param>
    ''' <param name="FilenameOnRecord">
    ''' --Input: The exact path to the file/folder -(I mean FolderName/Filename/Versions like p1.pdf)--
    ''' --Output: What's written to the S3 Folder (-ULeadKey-/Input Here/)--
    ''' </param>    
    Private Function DeleteFolderThread(ByVal args As DeleteFolderThreadArgs) As FolderDeletedFromCloudEventArgs
        ValidateCanCallFunction()

        Dim client As AmazonS3Client = CreateAmazonS3Client()
        Dim folderPath As String = NormalizePath(args.AccountUniqueId, args.FilenameOnRecord)

        ' Existence is checked against the folder's zero-byte marker object only. A prefix that
        ' holds files but no marker is reported as missing, and nothing is deleted.
        If FolderExists(args.AccountUniqueId, args.FilenameOnRecord) = False Then
            Throw New FileNotFoundException("Folder " & folderPath & " does not exist in bucket " & _Bucket)
        End If

        ' list the objects we want to delete
        Dim request As ListObjectsRequest = New ListObjectsRequest()
        request.BucketName = _Bucket
        ' The prefix ends in "/", so "A1.Reports/" does not match objects under "A1.Reports2/".
        ' The marker itself matches and is deleted along with the files.
        request.Prefix = folderPath

        Dim response As ListObjectsResponse = Nothing
        Try
            response = client.ListObjects(request)
        Catch ex As Exception
            CloudStorageExceptionTranslationThrower.ThrowTranslatedException(ex, "Operation: Delete Folder. Filename: " & args.FilenameOnRecord & " Account Unique ID: " & args.AccountUniqueId)
        End Try

        ' delete first
        For Each s3Object As S3Object In response.S3Objects
            ' These deletes are not wrapped in the translation handler. A failure here surfaces as
            ' the SDK exception, and objects deleted before it stay deleted.
            client.DeleteObject(New DeleteObjectRequest() With { _
                                                        .BucketName = _Bucket, _
                                                        .Key = s3Object.Key _
                                                        })
        Next

        ' The result reports the normalized prefix, such as "A1.Reports/", not the name the caller
        ' passed.
        Dim fde As FolderDeletedFromCloudEventArgs = New FolderDeletedFromCloudEventArgs() With {
            .FolderDeleted = folderPath
        }

        ' Only the Async entry point sets IsAsync, so synchronous callers get the result from the
        ' return value and receive no event.
        If args.IsAsync Then
            RaiseEvent FolderDeleted(Me, fde)
        End If

        Return fde

    End Function

    Public Function DeleteFolder(ByVal AccountUniqueId As String, FilenameOnRecord As String) As FolderDeletedFromCloudEventArgs Implements ICloudFileStorage.DeleteFolder
        Dim args As New DeleteFolderThreadArgs With {
            .AccountUniqueId = AccountUniqueId,
            .FilenameOnRecord = FilenameOnRecord,
            .IsAsync = False
        }

        Return DeleteFolderThread(args)
    End Function

    Public Sub DeleteFolderAsync(ByVal AccountUniqueId As String, FilenameOnRecord As String) Implements ICloudFileStorage.DeleteFolderAsync
        ' The worker runs on a new thread and its return value is discarded. The FolderDeleted
        ' event, raised on that worker thread, is the only way to learn the result.
        Dim thread As New Thread(AddressOf DeleteFolderThread)
        Dim args As New DeleteFolderThreadArgs With {
            .AccountUniqueId = AccountUniqueId,
            .FilenameOnRecord = FilenameOnRecord,
            .IsAsync = True
        }
        thread.Start(args)
    End Sub

    Private Function CreateFolderThread(ByVal args As CreateFolderThreadArgs) As FolderCreatedOnCloudEventArgs
        ValidateCanCallFunction()

        Dim client As AmazonS3Client = CreateAmazonS3Client()

        ' For ("A1","Invoices") the marker key is "A1.Invoices/". A path containing a period loses
        ' its last segment, so ("A1","Invoices/v1.2") also gives "A1.Invoices/".
        Dim folderPath As String = NormalizePath(args.AccountUniqueId, args.Path)

        If folderPath.EndsWith("/") = False Then
            folderPath &= "/"
        End If

        ' A zero-byte object whose key ends in "/" serves as the folder marker; FolderExists and
        ' DeleteFolder look for exactly this key. Creating an existing folder again overwrites its
        ' marker without error.
        Dim putObjectRequest As PutObjectRequest = New PutObjectRequest() With {
                                                        .BucketName = _Bucket,
                                                        .Key = folderPath,
                                                        .ContentBody = String.Empty
                                                    }

        Try
            client.PutObject(putObjectRequest)
        Catch ex As Exception
            CloudStorageExceptionTranslationThrower.ThrowTranslatedException(ex, "Operation: Create Folder. Filename: " & args.Path & " Account Unique ID: " & args.AccountUniqueId)
        End Try

        ' No URL is produced for S3 folders, so callers always get an empty string.
        Dim fce As FolderCreatedOnCloudEventArgs = New FolderCreatedOnCloudEventArgs() With {
            .URL = String.Empty
        }

        If args.IsAsync Then
            RaiseEvent FolderCreated(Me, fce)
        End If

        Return fce
    End Function

    ''' <summary>
    ''' Creates a "folder" in s3. A folder in s3 is really
    ''' a 0 byte file whose extension is delimited with periods.
    ''' </summary>
    ''' <param name="AccountUniqueId"></param>
    ''' <param name="Path"></param>
    ''' <remarks></remarks>
    Public Function CreateFolder(ByVal AccountUniqueId As String, ByVal Path As String) As FolderCreatedOnCloudEventArgs Implements ICloudFileStorage.CreateFolder
        Dim args As New CreateFolderThreadArgs With {
            .AccountUniqueId = AccountUniqueId,
            .Path = Path,
            .IsAsync = False
        }
        Return CreateFolderThread(args)
    End Function

    Public Sub CreateFolderAsync(ByVal AccountUniqueId As String, ByVal Path As String) Implements ICloudFileStorage.CreateFolderAsync
        ' Same pattern as DeleteFolderAsync: the result arrives through FolderCreated on the
        ' worker thread.
        Dim thread As New Thread(AddressOf CreateFolderThread)
        Dim args As New CreateFolderThreadArgs With {
            .AccountUniqueId = AccountUniqueId,
            .Path = Path,
            .IsAsync = True
        }
        thread.Start(args)
    End Sub


    Private Sub DeleteFileThread(ByVal args As DeleteFileThreadArgs)
        ValidateCanCallFunction()

        Dim client As AmazonS3Client = CreateAmazonS3Client()

        ' The key is built the same way as in UploadFile, so the same account id and record name
        ' must be passed. S3 accepts a delete of a missing key without error, so this call does
        ' not confirm the file existed.
        Dim deleteRequest As DeleteObjectRequest = New DeleteObjectRequest() With {
                                                     .BucketName = _Bucket,
                                                    .Key = BuildKey(args.AccountUniqueId, args.FilenameOnRecord)
                                                }

        Try
            client.DeleteObject(deleteRequest)
        Catch ex As Exception
            CloudStorageExceptionTranslationThrower.ThrowTranslatedException(ex, "Operation: Delete File. Filename: " & args.FilenameOnRecord & " Account Unique ID: " & args.AccountUniqueId)
        End Try

        If args.IsAsync Then
            ' The event carries the record name as passed, not the S3 key.
            RaiseEvent FileDeleted(Me, New FileDeletedFromCloudEventArgs() With {.FilenameOnRecord = args.FilenameOnRecord})
        End If
    End Sub

    ''' <summary>
    ''' The record name comes first and the account id second, the reverse of DeleteFolder and
    ''' CreateFolder.
    ''' </summary>
    Public Sub DeleteFile(ByVal filenameOnRecord As String, ByVal accountUniqueId As String) Implements ICloudFileStorage.DeleteFile
        Dim args As New DeleteFileThreadArgs With {
            .AccountUniqueId = accountUniqueId,
            .FilenameOnRecord = filenameOnRecord,
            .IsAsync = False
        }
        DeleteFileThread(args)
    End Sub

    Public Sub DeleteFileAsync(ByVal filenameOnRecord As String, ByVal accountUniqueId As String) Implements ICloudFileStorage.DeleteFileAsync
        Dim thread As New Thread(AddressOf DeleteFileThread)
        Dim args As New DeleteFileThreadArgs With {
            .AccountUniqueId = accountUniqueId,
            .FilenameOnRecord = filenameOnRecord,
            .IsAsync = True
        }
        thread.Start(args)
    End Sub

    Private Function DownloadFileThread(ByVal args As DownloadFileThreadArgs) As FileDownloadedFromCloudEventArgs
        ValidateCanCallFunction()

        Dim client As AmazonS3Client = CreateAmazonS3Client()
        Dim getRequest As GetObjectRequest = New GetObjectRequest()
        getRequest.BucketName = _Bucket
        getRequest.Key = BuildKey(args.AccountUniqueId, args.FilenameOnRecord)
        ' GetObject sits outside the try block, so a missing key or an access error raises the SDK
        ' exception untranslated.
        Dim getResponse As GetObjectResponse = client.GetObject(getRequest)

        Try
            ' The local path appends the record name, including any folders in it, to
            ' SaveToDirectory. For example, "Reports/p1.pdf" saved under "C:\tmp" is written to
            ' "C:\tmp\Reports/p1.pdf".
            getResponse.WriteResponseStreamToFile(Path.Combine(args.SaveToDirectory, args.FilenameOnRecord))
        Catch ex As Exception
            CloudStorageExceptionTranslationThrower.ThrowTranslatedException(ex, "Operation: Download. Filename: " & args.FilenameOnRecord & " Account Unique ID: " & args.AccountUniqueId)
        End Try

        ' The path is recomputed with the same Path.Combine, so it matches the file just written.
        Dim fdce As New FileDownloadedFromCloudEventArgs() With {
                .LocalFilename = Path.Combine(args.SaveToDirectory, args.FilenameOnRecord)
            }

        If args.IsAsync Then
            RaiseEvent FileDownloaded(Me, fdce)
        End If

        Return fdce
    End Function

    ''' <summary>
    ''' Parameters run directory, record name, account id, an order that differs from DeleteFolder
    ''' and DownloadMetadata.
    ''' </summary>
    Public Function DownloadFile(ByVal SaveToDirectory As String, ByVal FilenameOnRecord As String, ByVal AccountUniqueID As String) As FileDownloadedFromCloudEventArgs Implements ICloudFileStorage.DownloadFile
        Dim args As New DownloadFileThreadArgs With {
            .AccountUniqueId = AccountUniqueID,
            .FilenameOnRecord = FilenameOnRecord,
            .SaveToDirectory = SaveToDirectory,
            .IsAsync = False
        }
        Return DownloadFileThread(args)
    End Function

    Public Sub DownloadFileAsync(ByVal SaveToDirectory As String, ByVal FilenameOnRecord As String, ByVal AccountUniqueID As String) Implements ICloudFileStorage.DownloadFileAsync
        ' Starts the download on a new thread and returns at once; the worker's return value is
        ' discarded.
        Dim thread As New Thread(AddressOf DownloadFileThread)
        Dim args As New DownloadFileThreadArgs With {
            .AccountUniqueId = AccountUniqueID,
            .FilenameOnRecord = FilenameOnRecord,
            .SaveToDirectory = SaveToDirectory,
            .IsAsync = False
        }
        thread.Start(args)
    End Sub

    Private Function UploadFileThread(ByVal args As UploadFileThreadArgs) As FileUploadedToCloudEventArgs
        ValidateCanCallFunction()

        Dim client As AmazonS3Client = CreateAmazonS3Client()

        ' FilePath makes the SDK read the local file itself. The key comes from BuildKey, so later
        ' downloads, deletes and metadata reads must use the same account id and record name.
        Dim putRequest As PutObjectRequest = New PutObjectRequest() With {
                                                        .BucketName = _Bucket,
                                                        .Key = BuildKey(args.AccountUniqueId, args.FilenameOnRecord),
                                                        .FilePath = args.LocalFilename
                                                    }

        ' Nothing is allowed and is skipped. Each entry goes into the request's metadata
        ' collection, which S3 stores as x-amz-meta- headers that PullCustomMetadataFields reads
        ' back.
        If args.MetaData Is Nothing = False Then
            For Each key As String In args.MetaData.AllKeys
                ' For a key with several values, the NameValueCollection indexer joins them with
                ' commas, so S3 stores them as one string.
                putRequest.Metadata.Add(key, args.MetaData(key))
            Next
        End If

        Try
            client.PutObject(putRequest)
        Catch ex As Exception
            CloudStorageExceptionTranslationThrower.ThrowTranslatedException(ex, "Operation: Upload. Filename: " & args.FilenameOnRecord & " Account Unique ID: " & args.AccountUniqueId)
        End Try

        ' Reports the local source file and an empty URL; the S3 key is not returned.
        Dim fdce As New FileUploadedToCloudEventArgs() With {
            .LocalFilename = args.LocalFilename,
            .URL = String.Empty
        }

        If args.IsAsync Then
            RaiseEvent FileUploaded(Me, fdce)
        End If

        Return fdce
    End Function

    ''' <summary>
    ''' Parameters run record name, local file, account id, then metadata.
    ''' </summary>
    Public Function UploadFile(ByVal FilenameOnRecord As String, ByVal LocalFilename As String, ByVal AccountUniqueID As String, ByVal MetaData As NameValueCollection) As FileUploadedToCloudEventArgs Implements ICloudFileStorage.UploadFile
        Dim args As New UploadFileThreadArgs With {
            .AccountUniqueId = AccountUniqueID,
            .FilenameOnRecord = FilenameOnRecord,
            .IsAsync = False,
            .LocalFilename = LocalFilename,
            .MetaData = MetaData
        }
        Return UploadFileThread(args)
    End Function


    Public Sub UploadFileAsync(ByVal FilenameOnRecord As String, ByVal LocalFilename As String, ByVal AccountUniqueID As String, ByVal MetaData As NameValueCollection) Implements ICloudFileStorage.UploadFileAsync
        ' Starts the upload on a new thread and returns at once; the worker's return value is
        ' discarded.
        Dim thread As New Thread(AddressOf UploadFileThread)
        Dim args As New UploadFileThreadArgs With {
            .AccountUniqueId = AccountUniqueID,
            .FilenameOnRecord = FilenameOnRecord,
            .IsAsync = False,
            .LocalFilename = LocalFilename,
            .MetaData = MetaData
        }
        thread.Start(args)
    End Sub

    Private Function DownloadMetadataThread(ByVal args As DownloadMetadataThreadArgs) As MetadataDownloadedFromCloudEventArgs
        ValidateCanCallFunction()

        Dim client As AmazonS3Client = CreateAmazonS3Client()

        ' Uses the same BuildKey mapping as UploadFile, so metadata is found only under the name
        ' it was uploaded with.
        Dim key As String = BuildKey(args.AccountUniqueId, args.FilenameOnRecord)

        ' A metadata request reads the object's headers without downloading its body.
        Dim metadataRequest As GetObjectMetadataRequest = New GetObjectMetadataRequest() With {
                                                             .BucketName = _Bucket,
                                                             .Key = key
                                                            }
        Dim metadataResponse As GetObjectMetadataResponse = Nothing

        Try
            metadataResponse = client.GetObjectMetadata(metadataRequest)
        Catch ex As Exception
            CloudStorageExceptionTranslationThrower.ThrowTranslatedException(ex, "Operation: Download Metadata. Filename: " & args.FilenameOnRecord & " Account Unique ID: " & args.AccountUniqueId)
        End Try

        ' Only the custom fields are returned; system headers such as content type are dropped by
        ' PullCustomMetadataFields.
        Dim mdce As MetadataDownloadedFromCloudEventArgs = New MetadataDownloadedFromCloudEventArgs() With {
            .Metadata = PullCustomMetadataFields(metadataResponse.Metadata)
        }

        If args.IsAsync Then
            RaiseEvent MetadataDownloaded(Me, mdce)
        End If


        Return mdce

    End Function

    Public Function DownloadMetadata(ByVal AccountUniqueId As String, ByVal FilenameOnRecord As String) As MetadataDownloadedFromCloudEventArgs Implements ICloudFileStorage.DownloadMetadata

        Dim args As New DownloadMetadataThreadArgs With {
            .AccountUniqueId = AccountUniqueId,
            .FilenameOnRecord = FilenameOnRecord,
            .IsAsync = False
        }

        Return DownloadMetadataThread(args)
    End Function

    Public Sub DownloadMetadataAsync(ByVal AccountUniqueId As String, ByVal FilenameOnRecord As String) Implements ICloudFileStorage.DownloadMetadataAsync
        ' Starts the metadata read on a new thread and returns at once; the worker's return value
        ' is discarded.
        Dim thread As Thread = New Thread(AddressOf DownloadMetadataThread)
        Dim args As New DownloadMetadataThreadArgs With {
            .AccountUniqueId = AccountUniqueId,
            .FilenameOnRecord = FilenameOnRecord,
            .IsAsync = False
        }
        thread.Start(args)
    End Sub


    Private Function DeleteAllAccountArtifactsThread(ByVal args As DeleteAllAccountArtifactsThreadArgs) As DeleteAllAccountArtifactsEventArgs
        ValidateCanCallFunction()

        Dim client As AmazonS3Client = CreateAmazonS3Client()

        ' The result lists one entry, the account id followed by "*", which is added after the
        ' delete below returns.
        Dim daaae As New DeleteAllAccountArtifactsEventArgs With {
            .AccountUniqueId = args.AccountUniqueId,
            .FoldersRemoved = New List(Of String)
        }

        ' delete each folder.... 
        Dim fde As FolderDeletedFromCloudEventArgs = DeleteFolder(args.AccountUniqueId, args.AccountUniqueId)

        ' DeleteFolder received the account id as both arguments, so for "A1" the prefix removed
        ' is "A1.A1/". DeleteFolder throws if that marker is missing, so this entry is added only
        ' on success. The call is synchronous, so it never raises FolderDeleted.
        daaae.FoldersRemoved.Add(args.AccountUniqueId & "*")

        If args.IsAsync Then
            RaiseEvent AllAccountArtifactsDeleted(Me, daaae)
        End If

        Return daaae

    End Function

    Public Function DeleteAllAccountArtifacts(ByVal AccountUniqueId As String) As DeleteAllAccountArtifactsEventArgs Implements ICloudFileStorage.DeleteAllAccountArtifacts
        Dim args As New DeleteAllAccountArtifactsThreadArgs With {
            .IsAsync = False,
            .AccountUniqueId = AccountUniqueId
        }
        ' Runs on the caller's thread and raises no event.
        Return DeleteAllAccountArtifactsThread(args)
    End Function

    Public Sub DeleteAllAccountArtifactsAsync(ByVal AccountUniqueId As String) Implements ICloudFileStorage.DeleteAllAccountArtifactsAsync
        ' The worker raises AllAccountArtifactsDeleted on its own thread when it finishes; its
        ' return value is discarded.
        Dim thread As New Thread(AddressOf DeleteAllAccountArtifactsThread)
        Dim args As New DeleteAllAccountArtifactsThreadArgs With {
            .IsAsync = True,
            .AccountUniqueId = AccountUniqueId
        }
        thread.Start(args)
    End Sub

    ''' <summary>
    ''' Does the file exist in S3?
    ''' </summary>
    ''' <param name="FilenameOnRecord"></param>
    ''' <param name="AccountUniqueId"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function FileExists(ByVal FilenameOnRecord As String, ByVal AccountUniqueId As String) As Boolean _
                                                                Implements ICloudFileStorage.FileExists

        ValidateCanCallFunction()

        Dim client As AmazonS3Client = CreateAmazonS3Client()

        Dim metaDataRequest As GetObjectMetadataRequest = New GetObjectMetadataRequest()
        metaDataRequest.BucketName = _Bucket
        ' Checks the exact key BuildKey produces, the same key UploadFile writes.
        metaDataRequest.Key = BuildKey(AccountUniqueId, FilenameOnRecord)

        Try
            Dim meta As GetObjectMetadataResponse = client.GetObjectMetadata(metaDataRequest)
            Return meta Is Nothing = False
        Catch ex As Exception
            ' Every exception yields False, including bad credentials or network failures, so
            ' False does not prove the object is absent.
            Return False
        End Try

    End Function

    Public Function FolderExists(ByVal AccountUniqueId As String, ByVal ContainerName As String) As Boolean _
                                                                Implements ICloudFileStorage.FolderExists
        ValidateCanCallFunction()

        Dim client As AmazonS3Client = CreateAmazonS3Client()

        ' The second argument passes through NormalizePath, so a name containing a period loses
        ' its last segment. Only the marker created by CreateFolder is checked, so a prefix
        ' holding files without a marker gives False.
        Dim keyToCheck As String = NormalizePath(AccountUniqueId, ContainerName)
        If keyToCheck.EndsWith("/") = False Then
            keyToCheck &= "/"
        End If

        Dim metaDataRequest As GetObjectMetadataRequest = New GetObjectMetadataRequest()
        metaDataRequest.BucketName = _Bucket
        metaDataRequest.Key = keyToCheck

        Try
            Dim meta As GetObjectMetadataResponse = client.GetObjectMetadata(metaDataRequest)
            Return meta Is Nothing = False
        Catch ex As Exception
            ' Every exception becomes False, just as in FileExists, so connection or permission
            ' errors look the same as a missing folder.
            Return False
        End Try

    End Function

#End Region


End Class
