Imports System.IO
Imports System.Security.Cryptography
Imports System.Threading

Namespace CloudStorage

    Public Enum CSTransferMode
        Download = 0
        Upload = 1
        Delete = 2
    End Enum

    ''' <summary>
    ''' CSError turns the name into its message, so Unknown_Error reads "Unknown Error".
    ''' </summary>
    Public Enum CSErrorCode
        Unknown_Error = 0
        File_Not_Found
        Local_File_Not_Found
        Cloud_Storage_Unavailable
        Upload_Failed
        Download_Failed
        Delete_Failed
        Hash_Mismatch
    End Enum

    ''' <summary>
    ''' Called with the file when its transfer has finished, completed or not.
    ''' </summary>
    Public Delegate Sub CSFileDelegateCallback(ByVal file As CSFile)

    ''' <summary>
    ''' Moves the program's files (supplementals) between the local cache folder and cloud
    ''' storage. Every file lives in the local cache under its record FileName (a path relative to
    ''' the cache, e.g. 2026\12\guid.pdf); uploads are encrypted with the record's private key.
    ''' Subscribers hear of queued, finished and deleted transfers.
    ''' </summary>
    Public Class CSManager
        Private Shared ReadOnly _Lock As New Object
        Private Shared _AccountUniqueID As Guid = Guid.Empty
        Private Shared _Cloud As Global.IPCoreLib.CloudStorage
        Private Shared _CloudTried As Boolean = False
        Private Shared ReadOnly _Subscribers As New List(Of ICSQueueSubscriber)
        Private Shared ReadOnly _Queue As New List(Of CSFile)

        ''' <summary>
        ''' True: UploadFile and DownloadFile finish before they return. False: they run on a
        ''' worker thread and report through the callback and the subscribers.
        ''' </summary>
        Public Shared Property TransfersAreSynchronous As Boolean = False

        ''' <summary>
        ''' Takes the account's unique ID (the cloud folder of the account) and makes sure the
        ''' local cache exists. The cloud connection is made at the first transfer.
        ''' </summary>
        Public Shared Sub Init(ByVal accountUniqueID As Guid)
            SyncLock _Lock
                _AccountUniqueID = accountUniqueID
                _Cloud = Nothing
                _CloudTried = False
            End SyncLock
            EnsureLocalCacheExists()
        End Sub

        Public Shared ReadOnly Property LocalCacheFullPath As String
            Get
                Return Path.Combine(My.Application.Info.DirectoryPath, "LocalCache")
            End Get
        End Property

        Public Shared Sub EnsureLocalCacheExists()
            If Not Directory.Exists(LocalCacheFullPath) Then Directory.CreateDirectory(LocalCacheFullPath)
        End Sub

        ''' <summary>
        ''' The relative folder of this month's files, e.g. "2026\12\".
        ''' </summary>
        Public Shared Function GetMonthPath() As String
            Dim now As Date = LocalTime()
            Return now.Year.ToString & "\" & now.Month.ToString("00") & "\"
        End Function

        ''' <summary>
        ''' This month's folder in the local cache, created when missing, ending with a separator.
        ''' </summary>
        Public Shared Function GetMonthFullPath() As String
            Dim full As String = Path.Combine(LocalCacheFullPath, ToLocalPath(GetMonthPath()))
            If Not Directory.Exists(full) Then Directory.CreateDirectory(full)
            If Not full.EndsWith(Path.DirectorySeparatorChar) Then full &= Path.DirectorySeparatorChar
            Return full
        End Function

        ''' <summary>
        ''' A new unique record FileName in this month's folder. Takes an extension ("rtf") or a
        ''' file name whose extension is kept.
        ''' </summary>
        Public Shared Function GetNewFileNameWithRelativePath(ByVal extensionOrFileName As String) As String
            Dim ext As String = If(extensionOrFileName, String.Empty).Trim
            If ext.Contains(".") Then ext = Path.GetExtension(ext)
            ext = ext.TrimStart("."c)
            GetMonthFullPath()
            Return GetMonthPath() & Guid.NewGuid.ToString & If(ext.Length > 0, "." & ext, String.Empty)
        End Function

        Public Shared Function GetLocalFilePath(ByVal dataObject As BusinessObjects.Supplemental) As String
            If dataObject Is Nothing OrElse String.IsNullOrEmpty(dataObject.FileName) Then Return String.Empty
            Dim full As String = Path.Combine(LocalCacheFullPath, ToLocalPath(dataObject.FileName))
            Dim dir As String = Path.GetDirectoryName(full)
            If Not Directory.Exists(dir) Then Directory.CreateDirectory(dir)
            Return full
        End Function

        Public Shared Function FileExistsInLocalCache(ByVal dataObject As BusinessObjects.Supplemental) As Boolean
            Dim p As String = GetLocalFilePath(dataObject)
            Return p.Length > 0 AndAlso File.Exists(p)
        End Function

        Public Shared Function GetMd5Hash(ByVal localFileName As String) As String
            Return Global.IPCoreLib.CloudStorage.GetMd5Hash(localFileName)
        End Function

        Public Shared Sub AddQueueSubscriber(ByVal subscriber As ICSQueueSubscriber)
            SyncLock _Lock
                If Not _Subscribers.Contains(subscriber) Then _Subscribers.Add(subscriber)
            End SyncLock
        End Sub

        Public Shared Sub RemoveQueueSubscriber(ByVal subscriber As ICSQueueSubscriber)
            SyncLock _Lock
                _Subscribers.Remove(subscriber)
            End SyncLock
        End Sub

        ''' <summary>
        ''' How many transfers are queued and not finished.
        ''' </summary>
        Public Shared Function QueuedTransferCount() As Integer
            SyncLock _Lock
                Return _Queue.Count
            End SyncLock
        End Function

        ''' <summary>
        ''' The queued (unfinished) transfer of this record, or Nothing.
        ''' </summary>
        Public Shared Function FindQueuedFile(ByVal recordID As Integer) As CSFile
            SyncLock _Lock
                Return _Queue.FirstOrDefault(Function(f) f.DataObject IsNot Nothing AndAlso f.DataObject.RecordID = recordID)
            End SyncLock
        End Function

#Region " Transfers "

        ''' <summary>
        ''' Brings the file into the local cache unless a copy with the record's hash is there.
        ''' </summary>
        Public Shared Function DownloadFile(ByVal dataObject As BusinessObjects.Supplemental, Optional ByVal callback As CSFileDelegateCallback = Nothing) As CSFile
            Dim cf As New CSFile(dataObject, CSTransferMode.Download, callback)
            If TransfersAreSynchronous OrElse callback Is Nothing Then
                ExecuteCloudFileDownload(cf)
                If callback IsNot Nothing Then ExecuteTransferCompleted(cf)
            Else
                Enqueue(cf, CSQueueEvent.csQEventActions.DownloadFile)
                ThreadPool.QueueUserWorkItem(Sub() ExecuteTransferCompleted(ExecuteCloudFileDownload(cf)))
            End If
            Return cf
        End Function

        Public Shared Function ExecuteCloudFileDownload(ByVal cf As CSFile) As CSFile
            Dim supp As BusinessObjects.Supplemental = cf.DataObject
            Dim localFile As String = GetLocalFilePath(supp)
            cf.Reset()
            cf.IsTransferInProgress = True
            Try
                If File.Exists(localFile) AndAlso (String.IsNullOrEmpty(supp.Md5Hash) OrElse supp.Md5Hash = GetMd5Hash(localFile)) Then
                    cf.IsCompleted = True
                    Return cf
                End If
                Dim cloud = GetCloud()
                If cloud Is Nothing Then
                    cf.Error = New CSError(If(File.Exists(localFile), CSErrorCode.Cloud_Storage_Unavailable, CSErrorCode.File_Not_Found))
                    ' A local copy with another hash is still the best there is.
                    cf.IsCompleted = File.Exists(localFile)
                    Return cf
                End If
                Dim result = cloud.DownloadFile(Path.GetDirectoryName(localFile), supp.FileName, _AccountUniqueID.ToString, supp.PrivateKey)
                If result IsNot Nothing AndAlso Not String.IsNullOrEmpty(result.LocalFilename) AndAlso File.Exists(result.LocalFilename) _
                    AndAlso Path.GetFullPath(result.LocalFilename) <> Path.GetFullPath(localFile) Then
                    File.Copy(result.LocalFilename, localFile, True)
                End If
                cf.IsCompleted = File.Exists(localFile)
                If Not cf.IsCompleted Then cf.Error = New CSError(CSErrorCode.Download_Failed)
            Catch ex As Exception
                cf.Error = New CSError(CSErrorCode.Download_Failed) With {.ErrorMessage = ex.Message, .Exception = ex}
                Logging.Log(ex.ToString)
            Finally
                cf.IsTransferInProgress = False
            End Try
            Return cf
        End Function

        ''' <summary>
        ''' Uploads a file that is already in the local cache, now or on a worker thread.
        ''' </summary>
        Public Shared Function UploadFile(ByVal dataObject As BusinessObjects.Supplemental, ByVal callback As CSFileDelegateCallback) As CSFile
            Dim cf As New CSFile(dataObject, CSTransferMode.Upload, callback)
            Enqueue(cf, CSQueueEvent.csQEventActions.UploadFile)
            If TransfersAreSynchronous Then
                ExecuteTransferCompleted(ExecuteCloudFileUpload2(cf))
            Else
                ThreadPool.QueueUserWorkItem(Sub() ExecuteTransferCompleted(ExecuteCloudFileUpload2(cf)))
            End If
            Return cf
        End Function

        ''' <summary>
        ''' Does the upload on the calling thread: hashes the cached file, gives the record a
        ''' private key when it has none, saves the record (a new one gets its RecordID), sends
        ''' the encrypted file to the cloud and marks the record UpLoadComplete. The CSFile comes
        ''' back with IsCompleted or an Error.
        ''' </summary>
        Public Shared Function ExecuteCloudFileUpload2(ByVal cf As CSFile) As CSFile
            Dim supp As BusinessObjects.Supplemental = cf.DataObject
            cf.Reset()
            cf.IsTransferInProgress = True
            Try
                Dim localFile As String = GetLocalFilePath(supp)
                If Not File.Exists(localFile) Then
                    cf.Error = New CSError(CSErrorCode.Local_File_Not_Found)
                    Return cf
                End If
                supp.Md5Hash = GetMd5Hash(localFile)
                If supp.PrivateKey Is Nothing OrElse supp.PrivateKey.Length = 0 Then
                    Dim key(31) As Byte
                    Using rng As RandomNumberGenerator = RandomNumberGenerator.Create
                        rng.GetBytes(key)
                    End Using
                    supp.PrivateKey = key
                End If
                supp.Workstation = Environment.MachineName
                supp.UpLoadComplete = False
                DataManager.SaveObject(supp)

                Dim cloud = GetCloud()
                If cloud Is Nothing Then
                    cf.Error = New CSError(CSErrorCode.Cloud_Storage_Unavailable)
                    Return cf
                End If
                Dim meta As New Global.IPCoreLib.CloudStorageMetadata
                meta.AddMD5HashMetaData(supp.Md5Hash)
                cloud.UploadFile(localFile, supp.FileName, _AccountUniqueID.ToString, supp.PrivateKey, meta)

                supp.UpLoadComplete = True
                DataManager.SaveObject(supp)
                cf.BytesTransferred = CInt(New FileInfo(localFile).Length)
                cf.IsCompleted = True
            Catch ex As Exception
                cf.Error = New CSError(CSErrorCode.Upload_Failed) With {.ErrorMessage = ex.Message, .Exception = ex}
                Logging.Log(ex.ToString)
            Finally
                cf.IsTransferInProgress = False
            End Try
            Return cf
        End Function

        ''' <summary>
        ''' Ends a transfer: takes it off the queue, tells the subscribers and calls the file's
        ''' callback.
        ''' </summary>
        Public Shared Sub ExecuteTransferCompleted(ByVal cf As CSFile)
            If cf Is Nothing Then Exit Sub
            SyncLock _Lock
                _Queue.Remove(cf)
            End SyncLock
            Notify(CSQueueEvent.csQEventActions.TransferComplete, cf.DataObject)
            If cf.DelegateCallback IsNot Nothing Then
                Try
                    cf.DelegateCallback.Invoke(cf)
                Catch ex As Exception
                    Logging.Log(ex.ToString)
                End Try
            End If
        End Sub

        ''' <summary>
        ''' Removes the file from the cloud and from the local cache.
        ''' </summary>
        Public Shared Sub DeleteFile(ByVal dataObject As BusinessObjects.Supplemental, ByVal callback As CSFileDelegateCallback)
            Dim cf As New CSFile(dataObject, CSTransferMode.Delete, callback)
            Try
                Dim cloud = GetCloud()
                If cloud IsNot Nothing AndAlso Not String.IsNullOrEmpty(dataObject.FileName) Then
                    Dim system = cloud.GetSystem(Global.IPCoreLib.CloudStorage.CloudStorageSystems.RackspaceCloudFiles)
                    If system IsNot Nothing Then system.DeleteFile(dataObject.FileName, _AccountUniqueID.ToString)
                End If
                Dim localFile As String = GetLocalFilePath(dataObject)
                If localFile.Length > 0 AndAlso File.Exists(localFile) Then File.Delete(localFile)
                cf.IsCompleted = True
            Catch ex As Exception
                cf.Error = New CSError(CSErrorCode.Delete_Failed) With {.ErrorMessage = ex.Message, .Exception = ex}
                Logging.Log(ex.ToString)
            End Try
            Notify(CSQueueEvent.csQEventActions.DeleteFile, dataObject)
            If callback IsNot Nothing Then callback.Invoke(cf)
        End Sub

        ''' <summary>
        ''' True when the cloud holds the file.
        ''' </summary>
        Public Shared Function CheckCloudFile(ByVal cf As CSFile) As Boolean
            Dim cloud = GetCloud()
            If cloud Is Nothing OrElse cf Is Nothing OrElse String.IsNullOrEmpty(cf.DataObject.FileName) Then Return False
            Try
                For Each s In cloud.StorageSystems
                    If s.FileExists(cf.DataObject.FileName, _AccountUniqueID.ToString) Then Return True
                Next
            Catch ex As Exception
                cf.Error = New CSError(CSErrorCode.Unknown_Error) With {.ErrorMessage = ex.Message, .Exception = ex}
            End Try
            Return False
        End Function

#End Region

        Private Shared Sub Enqueue(ByVal cf As CSFile, ByVal action As CSQueueEvent.csQEventActions)
            cf.QueueDate = Date.Now
            SyncLock _Lock
                _Queue.Add(cf)
            End SyncLock
            Notify(action, cf.DataObject)
        End Sub

        Private Shared Sub Notify(ByVal action As CSQueueEvent.csQEventActions, ByVal dataObject As BusinessObjects.Supplemental)
            Dim ev As New CSQueueEvent With {.QEventAction = action}
            If dataObject IsNot Nothing Then ev.QueueSupplementals.Add(dataObject)
            Dim subs As ICSQueueSubscriber()
            SyncLock _Lock
                subs = _Subscribers.ToArray
            End SyncLock
            For Each s In subs
                Try
                    s.QueueUpdated(ev)
                Catch ex As Exception
                    Logging.Log(ex.ToString)
                End Try
            Next
        End Sub

        ''' <summary>
        ''' The cloud store of the account, set up once from the storage settings that the install
        ''' service hands out. Nothing when they cannot be had; the local cache still works.
        ''' </summary>
        Private Shared Function GetCloud() As Global.IPCoreLib.CloudStorage
            SyncLock _Lock
                If _Cloud IsNot Nothing OrElse _CloudTried Then Return _Cloud
                _CloudTried = True
                Try
                    Dim api = WebReferenceHelper.GetIPInstallAPI(IsTestOrDeveloperMachine())
                    Dim info = api.GetRackspaceConfig(IPSERVICES_AUTH)
                    If info IsNot Nothing Then
                        Dim fs As New Global.IPCoreLib.RackspaceCloudFileStorage
                        fs.Initialize(New Global.IPCoreLib.RackspaceConfiguration With {.Username = info.Username, .ApiKey = info.APIKey})
                        Dim cs As New Global.IPCoreLib.CloudStorage
                        cs.AddSystem(fs, Global.IPCoreLib.CloudStorage.CloudStorageSystems.RackspaceCloudFiles)
                        _Cloud = cs
                    End If
                Catch ex As Exception
                    Logging.Log("Cloud storage unavailable: " & ex.Message)
                    _Cloud = Nothing
                End Try
                Return _Cloud
            End SyncLock
        End Function

        Private Shared Function ToLocalPath(ByVal recordPath As String) As String
            Return recordPath.Replace("\"c, Path.DirectorySeparatorChar).Replace("/"c, Path.DirectorySeparatorChar).TrimStart(Path.DirectorySeparatorChar)
        End Function
    End Class

End Namespace

''' <summary>
''' A screen that wants to hear of the cloud transfer queue registers with
''' CSManager.AddQueueSubscriber.
''' </summary>
Public Interface ICSQueueSubscriber
    Sub QueueUpdated(ByVal QueuingEvent As CSQueueEvent)
End Interface
