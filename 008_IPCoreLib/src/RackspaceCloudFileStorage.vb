Imports System.IO

''' <summary>
''' Every operation has a direct form that returns its result and an Async form that starts
''' a thread. The direct form raises no event. The Async form raises the matching event and
''' discards the result.
''' </summary>
Public Class RackspaceCloudFileStorage
    Implements ICloudFileStorage
    Private _RackspaceConfiguration As RackspaceConfiguration
    Private _IsInitialized As Boolean = False

    Public Sub New()
    End Sub

    Public Property RackspaceConfiguration As RackspaceConfiguration
        Get
            Return _RackspaceConfiguration
        End Get
        Set(value As RackspaceConfiguration)
            _RackspaceConfiguration = value
        End Set
    End Property

#Region "Events"

    ' Implement input parameters for events to be raised
    Private Event ContainerCreated As EventHandler(Of FolderCreatedOnCloudEventArgs) Implements ICloudFileStorage.FolderCreated
    Private Event ContainerDeleted As EventHandler(Of FolderDeletedFromCloudEventArgs) Implements ICloudFileStorage.FolderDeleted
    Public Event FileDeleted As EventHandler(Of FileDeletedFromCloudEventArgs) Implements ICloudFileStorage.FileDeleted
    Public Event FileDownloaded As EventHandler(Of FileDownloadedFromCloudEventArgs) Implements ICloudFileStorage.FileDownloaded
    Public Event FileUploaded As EventHandler(Of FileUploadedToCloudEventArgs) Implements ICloudFileStorage.FileUploaded
    Public Event MetadataDownloaded As EventHandler(Of MetadataDownloadedFromCloudEventArgs) Implements ICloudFileStorage.MetadataDownloaded
    Public Event AllAccountArtifactsDeleted As EventHandler(Of DeleteAllAccountArtifactsEventArgs) Implements ICloudFileStorage.AllAccountArtifactsDeleted
#End Region

    ''' <summary>
    ''' Each operation has its own args class because Thread.Start passes a single Object.
    ''' IsAsync decides whether the completion event is raised.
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
        Public FilenameOnRecord As String
        Public AccountUniqueId As String
        Public IsAsync As Boolean
    End Class
    Private Class DownloadFileThreadArgs
        Public SaveToDirectory As String
        Public FilenameOnRecord As String
        Public AccountUniqueId As String
        Public IsAsync As Boolean
    End Class
    Private Class UploadFileThreadArgs
        Public IsAsync As Boolean
        Public FilenameOnRecord As String
        Public LocalFilename As String
        Public AccountUniqueId As String
        Public MetaData As System.Collections.Specialized.NameValueCollection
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

    ''' <summary>
    ''' Maps an account and record path to a container name. If the record path contains a
    ''' dot anywhere, its last segment is taken as a file name and dropped. Otherwise the
    ''' whole path is treated as a folder. Separators then become dots. Examples: ("ACC",
    ''' "docs\2020\r.pdf") gives "ACC.docs.2020"; ("ACC", "docs/2020") gives
    ''' "ACC.docs.2020"; ("ACC", "r.pdf") and ("ACC", "") both give "ACC".
    ''' </summary>
    Public Function CreateFolderName(ByVal AccountUniqueId As String, ByVal filenameOnRecord As String) As String Implements ICloudFileStorage.CreateFolderName

        Dim subPath As String = filenameOnRecord

        ' The test is for any dot, not for an extension. "v1.2\readme" therefore maps to
        ' "ACC" and not "ACC.v1.2.readme". A Nothing path throws NullReferenceException
        ' here.
        If filenameOnRecord.Contains(".") Then
            subPath = Path.GetDirectoryName(subPath)
        End If

        ' Because separators become dots, different record paths can share a container.
        ' "a.b\x.txt" and "a\b\x.txt" both map to "ACC.a.b".
        subPath = subPath.Replace("\", ".").Replace("/", ".")

        Return $"{AccountUniqueId}" & If(subPath.Length = 0, String.Empty, "." & subPath)

    End Function

    ''' <summary>
    ''' CType throws InvalidCastException for any other type. Nothing is accepted here, and
    ''' the failure then surfaces later in CreateRackspaceConnection.
    ''' </summary>
    Public Sub Initialize(ByVal configObject As Object) Implements ICloudFileStorage.Initialize
        Me.RackspaceConfiguration = CType(configObject, RackspaceConfiguration)
        ' Only this flag unlocks the operations. Assigning the RackspaceConfiguration
        ' property directly does not set it.
        _IsInitialized = True
    End Sub

    ''' <summary>
    ''' Always True, so callers treat this store as the target of every upload.
    ''' </summary>
    Public Function IsPrimaryUpload() As Boolean Implements ICloudFileStorage.IsPrimaryUpload
        ' Hardcoded to true right now because there is no multicloud support.
        Return True
    End Function

    ''' <summary>
    ''' Every operation calls this first. In the Async methods it runs on the worker thread,
    ''' so the Async call itself never throws here.
    ''' </summary>
    Private Sub ValidateCanCallFunction()

        If Not _IsInitialized Then
            Throw New InvalidOperationException("Must call initialize before using RackspaceCloudFileStorage")
        End If

    End Sub

    ''' <summary>
    ''' A new connection is built per call from the current configuration. A configuration
    ''' replaced after Initialize is used by the next operation.
    ''' </summary>
    Private Function CreateRackspaceConnection() As com.mosso.cloudfiles.Connection
        Dim u As New com.mosso.cloudfiles.domain.UserCredentials(Me.RackspaceConfiguration.Username, Me.RackspaceConfiguration.ApiKey)
        Dim connection As New com.mosso.cloudfiles.Connection(u)
        Return connection
    End Function

    Private Function ConvertDictionaryToNameValueCollection(ByVal dic As Dictionary(Of String, String)) As System.Collections.Specialized.NameValueCollection

        Dim coll As New System.Collections.Specialized.NameValueCollection

        ' A Nothing dictionary throws on enumeration, because there is no guard as in the
        ' reverse conversion.
        For Each itm As KeyValuePair(Of String, String) In dic
            coll.Add(itm.Key, itm.Value)
        Next

        Return coll
    End Function
    Private Function ConvertNameValueCollectionToDictionary(ByVal nvc As System.Collections.Specialized.NameValueCollection) As Dictionary(Of String, String)

        ' A Nothing collection yields an empty dictionary. A key holding several values is
        ' passed on as the single comma-joined string that Item returns.
        Dim dic As New Dictionary(Of String, String)
        If Not nvc Is Nothing Then
            For Each keyString As String In nvc.Keys
                dic.Add(keyString, nvc.Item(keyString))
            Next
        End If

        Return dic

    End Function

    Private Function DeleteFolderThread(ByVal args As DeleteFolderThreadArgs) As FolderDeletedFromCloudEventArgs
        Dim outObject As FolderDeletedFromCloudEventArgs
        Dim containerName As String
        Dim connection As com.mosso.cloudfiles.Connection
        Dim containerInfo As com.mosso.cloudfiles.domain.Container

        ' Make sure that the call is valid before
        ' actually executing this
        ValidateCanCallFunction()

        ' Renamed rackspace connection to clear confusion between the connection and the resource with the same name in 
        'rackspace
        connection = CreateRackspaceConnection()
        ' The record path, not just the account, picks the container. Deleting with a file
        ' path removes that file's whole containing folder.
        containerName = CreateFolderName(args.AccountUniqueId, args.FilenameOnRecord)

        Try

            ' The service refuses to delete a container that still holds objects, so the
            ' contents are cleared before DeleteContainer.
            containerInfo = connection.GetContainerInformation(containerName)  ' This line was appearing twice, I'm assuming this was an 
            '                                                      accidental copy/paste. If we are getting an error that comes
            '                                                      from this line, there is probably a silent error that we are 
            '                                                      missing by swapping this lne of code in and out.
            If containerInfo.ObjectCount > 0 Then
                ' Delete all objects in this folder, then delete the folder
                DeleteObjectsInFolder(containerInfo)
            End If

            connection.DeleteContainer(containerName)

        Catch ex1 As com.mosso.cloudfiles.exceptions.ContainerNotFoundException
            ' Don't error when deleting a folder
            ' that is already empty and no longer exists
        Catch ex As Exception
            CloudStorageExceptionTranslationThrower.ThrowTranslatedException(ex, "Operation: Delete Folder. Path: " & args.FilenameOnRecord & " Account Unique ID: " & args.AccountUniqueId)
        End Try

        outObject = New FolderDeletedFromCloudEventArgs
        ' This reports the mapped container name, not the record path that was passed in.
        outObject.FolderDeleted = containerName

        If args.IsAsync Then
            ' Handlers run on the background thread, not on the thread that called
            ' DeleteFolderAsync.
            RaiseEvent ContainerDeleted(Me, outObject)
        End If

        Return outObject
    End Function

    Private Sub DeleteObjectsInFolder(ByVal containerinfo As com.mosso.cloudfiles.domain.Container)
        Dim connection As com.mosso.cloudfiles.Connection = CreateRackspaceConnection()
        ' A fresh connection is opened for this. Objects are deleted one by one in the
        ' order the service lists them.
        connection.GetContainerItemList(containerinfo.Name).ForEach(Sub(x) connection.DeleteStorageItem(containerinfo.Name, x))
    End Sub

    Public Function DeleteFolder(ByVal AccountUniqueId As String, ByVal FilenameOnRecord As String) As FolderDeletedFromCloudEventArgs Implements ICloudFileStorage.DeleteFolder
        Return DeleteFolderThread(New DeleteFolderThreadArgs() With {.AccountUniqueId = AccountUniqueId, .FilenameOnRecord = FilenameOnRecord, .IsAsync = False})
    End Function

    Public Sub DeleteFolderAsync(ByVal AccountUniqueId As String, ByVal FilenameOnRecord As String) Implements ICloudFileStorage.DeleteFolderAsync
        ' AddressOf binds a typed Function to ParameterizedThreadStart through relaxed
        ' delegate conversion. This needs Option Strict Off. The Object given to Start
        ' arrives as the typed args, and the return value is discarded.
        Dim th As New Threading.Thread(AddressOf DeleteFolderThread)
        ' The validity check, the service calls and the event all run on the new thread.
        ' The caller gets no exception. Only a successful run raises the event, and an
        ' exception leaving the thread method is unhandled on that thread.
        th.Start(New DeleteFolderThreadArgs() With {.AccountUniqueId = AccountUniqueId, .FilenameOnRecord = FilenameOnRecord, .IsAsync = True})
    End Sub

    Private Function CreateFolderThread(ByVal args As CreateFolderThreadArgs) As FolderCreatedOnCloudEventArgs

        Dim connection As com.mosso.cloudfiles.Connection
        Dim outObject As FolderCreatedOnCloudEventArgs
        Dim containerName As String

        ' Make sure that the call is valid before
        ' actually executing this
        ValidateCanCallFunction()

        ' Renamed rackspace connection to clear confusion between the connection and the resource with the same name in 
        'rackspace
        connection = CreateRackspaceConnection()

        ' With a file path the container is its folder. Example: "docs\r.pdf" creates
        ' "ACC.docs".
        containerName = CreateFolderName(args.AccountUniqueId, args.Path)

        Try

            ' Errors from the service, including those for an existing or invalid
            ' container name, go through the translator with the original path and account
            ' in the message.
            connection.CreateContainer(containerName)

        Catch ex As Exception
            CloudStorageExceptionTranslationThrower.ThrowTranslatedException(ex, "Operation: Create Folder. Path: " & args.Path & " Account Unique ID: " & args.AccountUniqueId)
        End Try

        outObject = New FolderCreatedOnCloudEventArgs
        ' The URL is always empty. Callers must not derive a download location from it.
        outObject.URL = String.Empty

        ' Raise events based on async specifier
        If args.IsAsync Then RaiseEvent ContainerCreated(Me, outObject)

        Return outObject

    End Function

    ''' <summary>
    ''' Implementation of the Interface
    ''' This method is a wrapper for internal thread and async calls
    ''' Creates a Rackspace container 
    ''' </summary>
    ''' <param name="AccountUniqueId">Necessary information for the mapping function
    ''' that defines the Rackspace container name.</param>
    ''' <param name="Path">Necessary information for the mapping function
    ''' that defines the Rackspace container name.</param>
    ''' <returns>FolderCreatedOnCloudEventArgs object that justs returns an empty string
    ''' for the URL going forward.</returns>
    ''' <remarks>Exceptions can be raised depending on the configuration</remarks>
    Public Function CreateFolder(ByVal AccountUniqueId As String, ByVal Path As String) As FolderCreatedOnCloudEventArgs Implements ICloudFileStorage.CreateFolder
        Return CreateFolderThread(New CreateFolderThreadArgs() With {.AccountUniqueId = AccountUniqueId, .Path = Path, .IsAsync = False})
    End Function

    Public Sub CreateFolderAsync(ByVal AccountUniqueId As String, ByVal Path As String) Implements ICloudFileStorage.CreateFolderAsync
        Dim th As New Threading.Thread(AddressOf CreateFolderThread)
        th.Start(New CreateFolderThreadArgs() With {.AccountUniqueId = AccountUniqueId, .Path = Path, .IsAsync = True})
    End Sub

    ''' <summary>
    ''' Implementation of the Interface
    ''' This method is a wrapper for internal thread and async calls.
    ''' Deletes a Rackspace object from an associated Rackspace container.
    ''' </summary>
    ''' <param name="filenameOnRecord">Necessary information for the mapping function
    ''' that defines the Rackspace object to delete.</param>
    ''' <param name="accountUniqueId">Necessary information for the mapping function
    ''' that defines the Rackspace container name.</param>
    ''' <remarks>Exceptions can be raised depending on the configuration</remarks>
    Private Sub DeleteFileThread(ByVal args As DeleteFileThreadArgs)

        Dim connection As com.mosso.cloudfiles.Connection
        Dim containerName As String

        ' Make sure that the call is valid before
        ' actually executing this
        ValidateCanCallFunction()

        ' Renamed rackspace connection to clear confusion between the connection and the resource with the same name in 
        'rackspace
        connection = CreateRackspaceConnection()
        containerName = CreateFolderName(args.AccountUniqueId, args.FilenameOnRecord)

        Try
            ' Only the leaf name addresses the object. The directory part of the record
            ' path is already encoded in the container name.
            connection.DeleteStorageItem(containerName, Path.GetFileName(args.FilenameOnRecord))
        Catch ex As Exception
            CloudStorageExceptionTranslationThrower.ThrowTranslatedException(ex, "Operation: Delete. Filename: " & args.FilenameOnRecord & " Account Unique ID: " & args.AccountUniqueId)
        End Try

        ' The event carries no data, so handlers cannot tell which file was deleted.
        If args.IsAsync Then RaiseEvent FileDeleted(Me, New FileDeletedFromCloudEventArgs())

    End Sub

    ''' <summary>
    ''' Implementation of the Interface
    ''' This method is a wrapper for internal thread and async calls.
    ''' Deletes a Rackspace object from an associated Rackspace container.
    ''' </summary>
    ''' <param name="filenameOnRecord">Necessary information for the mapping function
    ''' that defines the Rackspace object to delete.</param>
    ''' <param name="accountUniqueId">Necessary information for the mapping function
    ''' that defines the Rackspace container name.</param>
    ''' <remarks>Exceptions can be raised depending on the configuration</remarks>
    Public Sub DeleteFile(ByVal filenameOnRecord As String, ByVal accountUniqueId As String) Implements ICloudFileStorage.DeleteFile
        DeleteFileThread(New DeleteFileThreadArgs With {.AccountUniqueId = accountUniqueId, .FilenameOnRecord = filenameOnRecord, .IsAsync = False})
    End Sub

    ''' <summary>
    ''' Implementation of the Interface
    ''' This method is a wrapper for internal thread and async calls.
    ''' Deletes a Rackspace object from an associated Rackspace container asychronously.
    ''' </summary>
    ''' <param name="filenameOnRecord">Necessary information for the mapping function
    ''' that defines the Rackspace object to delete.</param>
    ''' <param name="accountUniqueId">Necessary information for the mapping function
    ''' that defines the Rackspace container name.</param>
    ''' <remarks>Exceptions can be raised depending on the configuration.
    ''' This method calls DeleteFileThread with the asynchronous parameter set to True
    ''' in order to raise the FileDeleted event when complete.</remarks>
    Public Sub DeleteFileAsync(ByVal filenameOnRecord As String, ByVal accountUniqueId As String) Implements ICloudFileStorage.DeleteFileAsync
        Dim th As New Threading.Thread(AddressOf DeleteFileThread)
        th.Start(New DeleteFileThreadArgs With {.AccountUniqueId = accountUniqueId, .FilenameOnRecord = filenameOnRecord, .IsAsync = True})
    End Sub

    ''' <summary>
    ''' Implementation of the Interface
    ''' This method is a wrapper for internal thread and async calls
    ''' Downloads a Rackspace object from an associated Rackspace container.</summary>
    ''' <param name="SaveToDirectory">Necessary parameter that defines
    ''' the directory to save the object.</param>
    ''' <param name="FilenameOnRecord">Necessary information for the mapping function
    ''' that defines the Rackspace object to download.</param>
    ''' <param name="AccountUniqueID">Necessary information for the mapping function
    ''' that defines the Rackspace container name.</param>
    ''' <returns>FileDownloadedFromCloudEventArgs object</returns>
    ''' <remarks>Exceptions can be raised depending on the configuration</remarks>
    Private Function DownloadFileThread(ByVal args As DownloadFileThreadArgs) As FileDownloadedFromCloudEventArgs

        Dim outObject As FileDownloadedFromCloudEventArgs
        Dim containerName As String
        Dim saveToPath As String
        Dim connection As com.mosso.cloudfiles.Connection

        ' Make sure that the call is valid before
        ' actually executing this
        ValidateCanCallFunction()

        ' Verify that the save to directory path exists,
        ' if not, automatically create it
        saveToPath = Path.Combine(args.SaveToDirectory, args.FilenameOnRecord)
        ' The local folder must exist before GetStorageItem writes the file.
        ' CreateDirectory does nothing if it already exists. This runs outside the Try, so
        ' IO errors here are not translated.
        Directory.CreateDirectory(Path.GetDirectoryName(saveToPath))

        containerName = CreateFolderName(args.AccountUniqueId, args.FilenameOnRecord)

        Try

            connection = CreateRackspaceConnection()
            connection.GetStorageItem(containerName, Path.GetFileName(args.FilenameOnRecord), saveToPath)

        Catch ex As Exception
            CloudStorageExceptionTranslationThrower.ThrowTranslatedException(ex, "Operation: Download. Filename: " & args.FilenameOnRecord & " Account Unique ID: " & args.AccountUniqueId)
        End Try


        outObject = New FileDownloadedFromCloudEventArgs
        ' This equals saveToPath. It is the local path of the written file, not the path
        ' under which the object is stored.
        outObject.LocalFilename = Path.Combine(args.SaveToDirectory, args.FilenameOnRecord)

        If args.IsAsync Then RaiseEvent FileDownloaded(Me, outObject)

        Return outObject

    End Function

    ''' <summary>
    ''' Implementation of the Interface
    ''' This method is a wrapper for internal thread and async calls
    ''' Downloads a Rackspace object from an associated Rackspace container.</summary>
    ''' <param name="SaveToDirectory">Necessary parameter that defines
    ''' the directory to save the object.</param>
    ''' <param name="FilenameOnRecord">Necessary information for the mapping function
    ''' that defines the Rackspace object to download.</param>
    ''' <param name="AccountUniqueID">Necessary information for the mapping function
    ''' that defines the Rackspace container name.</param>
    ''' <returns>FileDownloadedFromCloudEventArgs object</returns>
    ''' <remarks>Exceptions can be raised depending on the configuration</remarks>
    Public Function DownloadFile(ByVal SaveToDirectory As String, ByVal FilenameOnRecord As String, ByVal AccountUniqueID As String) As FileDownloadedFromCloudEventArgs Implements ICloudFileStorage.DownloadFile
        Return DownloadFileThread(New DownloadFileThreadArgs() With {.AccountUniqueId = AccountUniqueID, .FilenameOnRecord = FilenameOnRecord, .SaveToDirectory = SaveToDirectory, .IsAsync = False})
    End Function

    Public Sub DownloadFileAsync(ByVal SaveToDirectory As String, ByVal FilenameOnRecord As String, ByVal AccountUniqueID As String) Implements ICloudFileStorage.DownloadFileAsync
        Dim th As New Threading.Thread(AddressOf DownloadFileThread)
        th.Start(New DownloadFileThreadArgs() With {.AccountUniqueId = AccountUniqueID, .FilenameOnRecord = FilenameOnRecord, .SaveToDirectory = SaveToDirectory, .IsAsync = True})
    End Sub

    ''' <summary>
    ''' Implementation of the Interface
    ''' This method is a wrapper for internal thread and async calls
    ''' Uploads a file to Rackspace and ensures the appropriate container is created
    ''' if it doesn't already exist.
    ''' </summary>
    ''' <param name="FilenameOnRecord">Necessary information for the mapping function
    ''' that defines the Rackspace object name and path.</param>
    ''' <param name="LocalFilename">Defines the path of the object to be uploaded</param>
    ''' <param name="AccountUniqueID">Necessary information for the mapping function
    ''' that defines the Rackspace container name.</param>
    ''' <param name="MetaData">Defines a collection of meta data in which 
    ''' the data should be stored in Rackspace.</param>
    ''' <returns>FileUploadedToCloudEventArgs which returns an empty Url for future parsing/compatibility.</returns>
    ''' <remarks>Exceptions can be raised depending on the configuration</remarks>
    Private Function UploadFileThread(ByVal args As UploadFileThreadArgs) As FileUploadedToCloudEventArgs

        Dim containerName As String
        Dim outObject As FileUploadedToCloudEventArgs
        Dim connection As com.mosso.cloudfiles.Connection

        ' Make sure that the call is valid before
        ' actually executing this
        ValidateCanCallFunction()

        ' The container is derived from FilenameOnRecord, not from LocalFilename.
        containerName = CreateFolderName(args.AccountUniqueId, args.FilenameOnRecord)

        ' Renamed rackspace connection to clear confusion between the connection and the resource with the same name in 
        'rackspace
        connection = CreateRackspaceConnection()

        Try

            ' Create the mappedd object name for the purposes of uploading
            ' The container name should be created/confirmed before uploading
            ' To get around the container created issue, if there is a delay,
            ' try initially the getcontainerinfo method, if that fails,
            ' try to create the container. Moreover, this approach will allow
            ' for the effeciency gains of only trying to create a 
            ' container if it needs to be created.

            Try

                ' Any failure to read the container triggers a create attempt, not only a
                ' missing container. If CreateContainer then fails, the outer Catch
                ' translates that exception.
                Dim containerinfo As com.mosso.cloudfiles.domain.Container = connection.GetContainerInformation(containerName)
            Catch ex1 As FileNotFoundException
                ' No action is required other than creating the file.
                connection.CreateContainer(containerName)
            Catch ex2 As Exception

                connection.CreateContainer(containerName)

            End Try

            ' Upload the local file to the container
            connection.PutStorageItem(containerName, args.LocalFilename, Me.ConvertNameValueCollectionToDictionary(args.MetaData))

        Catch ex As Exception
            CloudStorageExceptionTranslationThrower.ThrowTranslatedException(ex, "Operation: Upload. Filename: " & args.FilenameOnRecord & " Account Unique ID: " & args.AccountUniqueId)
        End Try

        outObject = New FileUploadedToCloudEventArgs
        outObject.LocalFilename = args.LocalFilename
        ' Like the folder result, the upload URL is always empty. LocalFilename echoes the
        ' input.
        outObject.URL = String.Empty

        If args.IsAsync Then RaiseEvent FileUploaded(Me, outObject)

        Return outObject

    End Function

    ''' <summary>
    ''' Implementation of the Interface
    ''' This method is a wrapper for internal thread and async calls
    ''' Uploads a file to Rackspace and ensures the appropriate container is created
    ''' if it doesn't already exist.
    ''' </summary>
    ''' <param name="FilenameOnRecord">Necessary information for the mapping function
    ''' that defines the Rackspace object name and path.</param>
    ''' <param name="LocalFilename">Defines the path of the object to be uploaded</param>
    ''' <param name="AccountUniqueID">Necessary information for the mapping function
    ''' that defines the Rackspace container name.</param>
    ''' <param name="MetaData">Defines a collection of meta data in which 
    ''' the data should be stored in Rackspace.</param>
    ''' <returns>FileUploadedToCloudEventArgs Returns an empty Url for future parsing/compatibility.</returns>
    ''' <remarks>Exceptions can be raised depending on the configuration</remarks>
    Public Function UploadFile(ByVal FilenameOnRecord As String, ByVal LocalFilename As String, ByVal AccountUniqueID As String, ByVal MetaData As System.Collections.Specialized.NameValueCollection) As FileUploadedToCloudEventArgs Implements ICloudFileStorage.UploadFile
        Return UploadFileThread(New UploadFileThreadArgs() With {.AccountUniqueId = AccountUniqueID, .FilenameOnRecord = FilenameOnRecord, .LocalFilename = LocalFilename, .MetaData = MetaData, .IsAsync = False})
    End Function

    Public Sub UploadFileAsync(ByVal FilenameOnRecord As String, ByVal LocalFilename As String, ByVal AccountUniqueID As String, ByVal MetaData As System.Collections.Specialized.NameValueCollection) Implements ICloudFileStorage.UploadFileAsync
        Dim th As New Threading.Thread(AddressOf UploadFileThread)
        th.Start(New UploadFileThreadArgs() With {.AccountUniqueId = AccountUniqueID, .FilenameOnRecord = FilenameOnRecord, .IsAsync = True, .LocalFilename = LocalFilename, .MetaData = MetaData})
    End Sub

    ''' <summary>
    ''' Implementation of the Interface
    ''' This method is a wrapper for internal thread and async calls
    ''' Downloads metadata for a Rackspace object</summary>
    ''' <param name="AccountUniqueId">Necessary information for the mapping function
    ''' that defines the Rackspace container name.</param>
    ''' <param name="FilenameOnRecord">Necessary information for the mapping function
    ''' that defines the Rackspace object name and path.</param>
    ''' <returns>MetaDatatDownloadedFromCloudEventArgs object/
    ''' Will return nothing if the metadata is not available.</returns> 
    ''' <remarks>Exceptions can be raised depending on ths configuration</remarks>
    Private Function DownloadMetadataThread(ByVal args As DownloadMetadataThreadArgs) As MetadataDownloadedFromCloudEventArgs

        Dim connection As com.mosso.cloudfiles.Connection
        Dim containerName As String
        ' The variable starts as Nothing so it is assigned on every path before the Catch.
        ' The next step depends on the call above having returned.
        Dim storageItemInfo As com.mosso.cloudfiles.domain.StorageItemInformation = Nothing
        Dim outArgs As MetadataDownloadedFromCloudEventArgs

        ' Make sure that the call is valid before
        ' actually executing this
        ValidateCanCallFunction()

        ' Renamed rackspace connection to clear confusion between the connection and the resource with the same name in 
        'rackspace
        connection = CreateRackspaceConnection()
        ' The lookup uses the same container and leaf name rule as download and delete.
        containerName = CreateFolderName(args.AccountUniqueId, args.FilenameOnRecord)

        Try
            storageItemInfo = connection.GetStorageItemInformation(containerName, Path.GetFileName(args.FilenameOnRecord))
        Catch ex As Exception
            CloudStorageExceptionTranslationThrower.ThrowTranslatedException(ex, "Operation: Download Metadata. Filename: " & args.FilenameOnRecord & " Account Unique ID: " & args.AccountUniqueId)
        End Try

        outArgs = New MetadataDownloadedFromCloudEventArgs
        ' Each metadata entry is copied into a NameValueCollection. The key set is
        ' unchanged because the source dictionary keys are unique.
        outArgs.Metadata = ConvertDictionaryToNameValueCollection(storageItemInfo.Metadata)

        If args.IsAsync Then RaiseEvent MetadataDownloaded(Me, outArgs)

        Return outArgs

    End Function

    ''' <summary>
    ''' Implementation of the Interface
    ''' This method is a wrapper for internal thread and async calls
    ''' Downloads metadata for a Rackspace object</summary>
    ''' <param name="AccountUniqueId">Necessary information for the mapping function
    ''' that defines the Rackspace container name.</param>
    ''' <param name="FilenameOnRecord">Necessary information for the mapping function
    ''' that defines the Rackspace object name and path.</param>
    ''' <returns>MetaDatatDownloadedFromCloudEventArgs object/
    ''' Will return nothing if the metadata is not available.</returns> 
    ''' <remarks>Exceptions can be raised depending on ths configuration</remarks>
    Public Function DownloadMetadata(ByVal AccountUniqueId As String, ByVal FilenameOnRecord As String) As MetadataDownloadedFromCloudEventArgs Implements ICloudFileStorage.DownloadMetadata
        Return DownloadMetadataThread(New DownloadMetadataThreadArgs() With {.AccountUniqueId = AccountUniqueId, .FilenameOnRecord = FilenameOnRecord, .IsAsync = False})
    End Function

    Public Sub DownloadMetadataAsync(ByVal AccountUniqueId As String, ByVal FilenameOnRecord As String) Implements ICloudFileStorage.DownloadMetadataAsync
        Dim th As New Threading.Thread(AddressOf DownloadMetadataThread)
        th.Start(New DownloadMetadataThreadArgs() With {.AccountUniqueId = AccountUniqueId, .FilenameOnRecord = FilenameOnRecord, .IsAsync = True})
    End Sub

    Private Function DeleteAllAccountArtifactsThread(ByVal args As DeleteAllAccountArtifactsThreadArgs) As DeleteAllAccountArtifactsEventArgs

        Dim coll As List(Of String)
        Dim foldersToRemove As List(Of String)
        Dim connection As com.mosso.cloudfiles.Connection
        Dim outArgs As DeleteAllAccountArtifactsEventArgs

        ' Make sure that the call is valid before
        ' actually executing this
        ValidateCanCallFunction()

        ' Renamed rackspace connection to clear confusion between the connection and the resource with the same name in 
        'rackspace
        connection = CreateRackspaceConnection()

        ' Create the out object
        outArgs = New DeleteAllAccountArtifactsEventArgs
        outArgs.AccountUniqueId = args.AccountUniqueId
        outArgs.FoldersRemoved = New List(Of String)

        ' Get all of the folders for the account and then delete each folder
        coll = connection.GetContainers()   ' You can pass a string here which will filter that string and only return matching containers.
        ' The match is a case-insensitive prefix on the account id. "ACC1" also selects
        ' containers of "ACC10" and of any id that starts with "ACC1".
        foldersToRemove = (From itm As String In coll Where itm.ToUpper().StartsWith(args.AccountUniqueId.ToUpper())).ToList()
        foldersToRemove.ForEach(Sub(x)
                                    ' DeleteFolder runs synchronously here, so no
                                    ' FolderDeleted event fires per container. The matched
                                    ' name x is passed through CreateFolderName again.
                                    DeleteFolder(args.AccountUniqueId, x)
                                    ' A name is recorded only after its DeleteFolder
                                    ' returns. The first exception stops the loop, and the
                                    ' containers already removed are not reported.
                                    outArgs.FoldersRemoved.Add(x)
                                End Sub)

        ' Only AllAccountArtifactsDeleted is raised, once, after every matched container
        ' has been processed.
        If args.IsAsync Then RaiseEvent AllAccountArtifactsDeleted(Me, outArgs)

        Return outArgs

    End Function

    Public Function DeleteAllAccountArtifacts(ByVal AccountUniqueId As String) As DeleteAllAccountArtifactsEventArgs Implements ICloudFileStorage.DeleteAllAccountArtifacts
        Return DeleteAllAccountArtifactsThread(New DeleteAllAccountArtifactsThreadArgs() With {.IsAsync = False, .AccountUniqueId = AccountUniqueId})
    End Function

    Public Sub DeleteAllAccountArtifactsAsync(ByVal AccountUniqueId As String) Implements ICloudFileStorage.DeleteAllAccountArtifactsAsync
        Dim th As New Threading.Thread(AddressOf DeleteAllAccountArtifactsThread)
        th.Start(New DeleteAllAccountArtifactsThreadArgs() With {.IsAsync = True, .AccountUniqueId = AccountUniqueId})
    End Sub

    ''' <summary>
    ''' Implementation of the Interface
    ''' Verifies that the container from Rackspace exists.</summary>
    ''' <param name="AccountUniqueId">Necessary information for the mapping function
    ''' that defines the Rackspace container name.</param>
    ''' <param name="FilenameOnRecord">Necessary information for the mapping function
    ''' that defines the Rackspace object name and path.</param>
    ''' <returns>Boolean indicating the existance of the file.</returns>
    ''' <remarks>Exceptions can be raised depending on the configuration</remarks>
    Public Function FileExists(ByVal FilenameOnRecord As String, ByVal AccountUniqueId As String) As Boolean Implements ICloudFileStorage.FileExists

        Dim connection As com.mosso.cloudfiles.Connection
        Dim containerName As String

        ' Make sure that the call is valid before
        ' actually executing this
        ValidateCanCallFunction()

        ' Renamed rackspace connection to clear confusion between the connection and the resource with the same name in 
        'rackspace
        containerName = CreateFolderName(AccountUniqueId, FilenameOnRecord)
        connection = CreateRackspaceConnection()

        Try

            Dim storageItemInfo As com.mosso.cloudfiles.domain.StorageItemInformation = connection.GetStorageItemInformation(containerName, Path.GetFileName(FilenameOnRecord))

            ' Only StorageItemNotFoundException maps to False. Other service errors
            ' propagate untranslated, unlike the other operations.
            If storageItemInfo IsNot Nothing Then
                Return True
            Else
                Return False
            End If

        Catch ex As com.mosso.cloudfiles.exceptions.StorageItemNotFoundException
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Implementation of the Interface
    ''' Verifies that the folder from Rackspace exists.</summary>
    ''' <param name="AccountUniqueId">Necessary information for the mapping function
    ''' that defines the Rackspace container name.</param>
    ''' <param name="ContainerName">Necessary information for the mapping function
    ''' that defines the Rackspace container name.</param>
    ''' <returns>Boolean indicating the existance of the file.</returns>
    ''' <remarks>Exceptions can be raised depending on the configuration</remarks>
    Public Function FolderExists(ByVal AccountUniqueId As String, ByVal ContainerName As String) As Boolean Implements ICloudFileStorage.FolderExists

        ' Make sure that the call is valid before
        ' actually executing this
        ValidateCanCallFunction()

        ' Retrieve the bucket information and if it's returned
        ' without error, return a positive response.
        ' Renamed rackspace connection to clear confusion between the connection and the resource with the same name in 
        'rackspace

        Dim folderName As String = CreateFolderName(AccountUniqueId, ContainerName)
        Dim connection = CreateRackspaceConnection()

        Try
            ' ContainerName goes through the same mapping as a record path. "docs/2020"
            ' checks "ACC.docs.2020", while "a.txt" checks "ACC".
            Dim containerInfo As com.mosso.cloudfiles.domain.Container = connection.GetContainerInformation(folderName)

            If containerInfo IsNot Nothing Then

                Return True
            Else
                Return False
            End If

        Catch ex As com.mosso.cloudfiles.exceptions.ContainerNotFoundException

            Return False

        End Try

    End Function

End Class
