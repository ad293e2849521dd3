' Stores and retrieves files in Rackspace Cloud Files for the ICloudFileStorage interface. An
' account id plus the directory part of a record's file name map to one container, and the file
' name alone is the object name inside it. Each operation has a private worker function that takes
' one argument object. The synchronous public method calls that worker directly and returns its
' result. The Async variant runs the same worker on a new thread and reports through an event
' instead. Initialize must be called first, and every operation opens its own connection from the
' stored credentials.
Imports System.IO
Imports com.mosso.cloudfiles
Imports com.mosso.cloudfiles.domain
Imports com.mosso.cloudfiles.exceptions

Public Class RackspaceCloudFileStorage
	Implements ICloudFileStorage

	''' <summary>
	''' Read on every call when a connection is built, so replacing it after Initialize changes the
	''' account that later operations use.
	''' </summary>
	Private _RackspaceConfiguration As RackspaceConfiguration

	''' <summary>
	''' Set only by Initialize; ValidateCanCallFunction checks it before any remote work.
	''' </summary>
	Private _IsInitialized As Boolean = False

	''' <summary>
	''' These two events are private in name, but because they implement the interface events,
	''' callers subscribe through ICloudFileStorage.
	''' </summary>
	Private Event ContainerCreated(ByVal sender As Object, ByVal e As FolderCreatedOnCloudEventArgs) Implements ICloudFileStorage.FolderCreated
	Private Event ContainerDeleted(ByVal sender As Object, ByVal e As FolderDeletedFromCloudEventArgs) Implements ICloudFileStorage.FolderDeleted
	''' <summary>
	''' Unlike the others, this event implements no interface event, so only callers holding this
	''' concrete type can subscribe to it.
	''' </summary>
	Public Event FileDeleted As EventHandler(Of FileDeletedFromCloudEventArgs)
	Public Event FileDownloaded(ByVal sender As Object, ByVal e As FileDownloadedFromCloudEventArgs) Implements ICloudFileStorage.FileDownloaded
	Public Event FileUploaded(ByVal sender As Object, ByVal e As FileUploadedToCloudEventArgs) Implements ICloudFileStorage.FileUploaded
	Public Event MetadataDownloaded(ByVal sender As Object, ByVal e As MetadataDownloadedFromCloudEventArgs) Implements ICloudFileStorage.MetadataDownloaded
	Public Event AllAccountArtifactsDeleted(ByVal sender As Object, ByVal e As DeleteAllAccountArtifactsEventArgs) Implements ICloudFileStorage.AllAccountArtifactsDeleted

	Public Property RackspaceConfiguration() As RackspaceConfiguration
		Get
			Return _RackspaceConfiguration
		End Get
		Set(ByVal value As RackspaceConfiguration)
			_RackspaceConfiguration = value
		End Set
	End Property

	''' <summary>
	''' Each ThreadArgs class bundles one operation's parameters, because a thread start passes a
	''' single object. IsAsync tells the worker whether to raise its completion event.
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
		Public MetaData As Collections.Specialized.NameValueCollection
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
	''' Builds the container name as the account id, then a dot, then the record's directory with
	''' each separator turned into a dot. For example, "A1" with "reports\q1\file.pdf" contains a
	''' dot, so the directory "reports\q1" becomes "A1.reports.q1". A bare "file.pdf" has an empty
	''' directory and yields just "A1". A name with no dot at all, such as "docs/sub", is treated
	''' entirely as a folder and gives "A1.docs.sub".
	''' </summary>
	Public Function CreateFolderName(ByVal AccountUniqueId As String, ByVal filenameOnRecord As String) As String Implements ICloudFileStorage.CreateFolderName
		Dim FCBSerialDotValue As String = filenameOnRecord
		If filenameOnRecord.Contains(".") Then
			FCBSerialDotValue = Path.GetDirectoryName(FCBSerialDotValue)
		End If
		FCBSerialDotValue = FCBSerialDotValue.Replace("\", ".").Replace("/", ".")
		Return String.Format("{0}", AccountUniqueId) & If(FCBSerialDotValue.Length = 0, String.Empty, "." & FCBSerialDotValue)
	End Function

	''' <summary>
	''' CType throws if the object is not a RackspaceConfiguration; after a successful cast the
	''' instance is marked usable.
	''' </summary>
	Public Sub Initialize(ByVal configObject As Object) Implements ICloudFileStorage.Initialize
		RackspaceConfiguration = CType(configObject, RackspaceConfiguration)
		_IsInitialized = True
	End Sub

	''' <summary>
	''' Always reports this store as the primary upload target.
	''' </summary>
	Public Function IsPrimaryUpload() As Boolean Implements ICloudFileStorage.IsPrimaryUpload
		Return True
	End Function

	Private Sub ValidateCanCallFunction()
		If Not _IsInitialized Then
			Throw New InvalidOperationException("Must call initialize before using RackspaceCloudFileStorage")
		End If
	End Sub

	''' <summary>
	''' Uses the configured username and API key; each operation creates its own connection rather
	''' than sharing one.
	''' </summary>
	Private Function CreateRackspaceConnection() As Connection
		Dim UCred As New UserCredentials(RackspaceConfiguration.Username, RackspaceConfiguration.ApiKey)
		Return New Connection(UCred)
	End Function


	''' <summary>
	''' Copies each pair into a NameValueCollection so metadata returned by the library can be
	''' handed back in the interface's collection type.
	''' </summary>
	Private Function ConvertDictionaryToNameValueCollection(ByVal dic As Generic.Dictionary(Of String, String)) As Collections.Specialized.NameValueCollection
		Dim nvc As New Collections.Specialized.NameValueCollection
		For Each kvp As KeyValuePair(Of String, String) In dic
			nvc.Add(kvp.Key, kvp.Value)
		Next
		Return nvc
	End Function

	''' <summary>
	''' A Nothing collection gives an empty dictionary, so an upload without metadata still works.
	''' For a key holding several values, the indexer returns them joined by commas as a single
	''' entry.
	''' </summary>
	Private Function ConvertNameValueCollectionToDictionary(ByVal nvc As Collections.Specialized.NameValueCollection) As Generic.Dictionary(Of String, String)
		Dim dic As New Generic.Dictionary(Of String, String)
		If nvc IsNot Nothing Then
			For Each key As String In nvc.Keys
				dic.Add(key, nvc(key))
			Next
		End If
		Return dic
	End Function


	''' <summary>
	''' A missing container is treated as already deleted, so the result and the async event are
	''' produced either way. Any other failure is passed to the translation thrower with the
	''' operation, path and account in the message.
	''' </summary>
	Private Function DeleteFolderThread(ByVal args As DeleteFolderThreadArgs) As FolderDeletedFromCloudEventArgs
		ValidateCanCallFunction()

		Dim CFConnection As Connection = CreateRackspaceConnection()
		Dim FolderName As String = CreateFolderName(args.AccountUniqueId, args.FilenameOnRecord)

		Try
			Dim CInfo As Container = CFConnection.GetContainerInformation(FolderName)

			' Cloud Files only deletes empty containers, so any objects inside are removed first.
			If CInfo.ObjectCount > 0 Then
				DeleteObjectsInFolder(CInfo)
			End If

			CFConnection.DeleteContainer(FolderName)
		Catch cnfe As ContainerNotFoundException
			'Do nothing on purpose. We want to treat not found as if we delete it here.
		Catch ex As Exception
			CloudStorageExceptionTranslationThrower.ThrowTranslatedException(ex, "Operation: Delete Folder. Path: " & args.FilenameOnRecord & " Account Unique ID: " & args.AccountUniqueId)
		End Try

		Dim FolderArgs As New FolderDeletedFromCloudEventArgs With {.FolderDeleted = FolderName}
		If args.IsAsync Then
			RaiseEvent ContainerDeleted(Me, FolderArgs)
		End If
		Return FolderArgs
	End Function

	''' <summary>
	''' Lists the container's items on a fresh connection and deletes them one by one; if one delete
	''' throws, the remaining items stay.
	''' </summary>
	Private Sub DeleteObjectsInFolder(ByVal containerinfo As Container)
		Dim CFConnection As Connection = CreateRackspaceConnection()
		CFConnection.GetContainerItemList(containerinfo.Name).ForEach(Sub(x) CFConnection.DeleteStorageItem(containerinfo.Name, x))
	End Sub

	''' <summary>
	''' Runs on the caller's thread, raises no event and returns the deleted container's name.
	''' </summary>
	Public Function DeleteFolder(ByVal AccountUniqueId As String, ByVal FilenameOnRecord As String) As FolderDeletedFromCloudEventArgs Implements ICloudFileStorage.DeleteFolder
		Dim DeleteFolderArgs As New DeleteFolderThreadArgs With {.AccountUniqueId = AccountUniqueId, .FilenameOnRecord = FilenameOnRecord, .IsAsync = False}
		Return DeleteFolderThread(DeleteFolderArgs)
	End Function

	''' <summary>
	''' Returns immediately; the outcome arrives only through FolderDeleted, and an exception thrown
	''' on the worker thread is not returned to this caller.
	''' </summary>
	Public Sub DeleteFolderAsync(ByVal AccountUniqueId As String, ByVal FilenameOnRecord As String) Implements ICloudFileStorage.DeleteFolderAsync
		Dim worker As New Threading.Thread(AddressOf DeleteFolderThread)
		worker.Start(New DeleteFolderThreadArgs With {.AccountUniqueId = AccountUniqueId, .FilenameOnRecord = FilenameOnRecord, .IsAsync = True})
	End Sub

	''' <summary>
	''' Creates the container derived from the path. The returned URL is always empty.
	''' </summary>
	Private Function CreateFolderThread(ByVal args As CreateFolderThreadArgs) As FolderCreatedOnCloudEventArgs
		ValidateCanCallFunction()

		Dim CFConnection As Connection = CreateRackspaceConnection()
		Dim FolderName As String = CreateFolderName(args.AccountUniqueId, args.Path)
		Try
			CFConnection.CreateContainer(FolderName)
		Catch ex As Exception
			CloudStorageExceptionTranslationThrower.ThrowTranslatedException(ex, "Operation: Create Folder. Path: " & args.Path & " Account Unique ID: " & args.AccountUniqueId)
		End Try
		Dim carg As New FolderCreatedOnCloudEventArgs With {.URL = String.Empty}
		If args.IsAsync Then
			RaiseEvent ContainerCreated(Me, carg)
		End If
		Return carg
	End Function

	''' <summary>
	''' Runs the worker synchronously and raises no event.
	''' </summary>
	Public Function CreateFolder(ByVal AccountUniqueId As String, ByVal Path As String) As FolderCreatedOnCloudEventArgs Implements ICloudFileStorage.CreateFolder
		Dim CreateFolderArgs As New CreateFolderThreadArgs With {.AccountUniqueId = AccountUniqueId, .Path = Path, .IsAsync = False}
		Return CreateFolderThread(CreateFolderArgs)
	End Function

	''' <summary>
	''' Runs the worker on a new thread; completion is reported through FolderCreated.
	''' </summary>
	Public Sub CreateFolderAsync(ByVal AccountUniqueId As String, ByVal Path As String) Implements ICloudFileStorage.CreateFolderAsync
        Dim worker As New Threading.Thread(AddressOf CreateFolderThread)
        worker.Start(New CreateFolderThreadArgs With {.AccountUniqueId = AccountUniqueId, .Path = Path, .IsAsync = True})
	End Sub

	''' <summary>
	''' Deletes only the file-name part of the record inside the container derived from its
	''' directory; the container itself is left in place.
	''' </summary>
	Private Sub DeleteFileThread(ByVal args As DeleteFileThreadArgs)
		ValidateCanCallFunction()
		Dim CFConnection As Connection = CreateRackspaceConnection()
		Dim FolderName As String = CreateFolderName(args.AccountUniqueId, args.FilenameOnRecord)
		Try
			CFConnection.DeleteStorageItem(FolderName, Path.GetFileName(args.FilenameOnRecord))
		Catch ex As Exception
			CloudStorageExceptionTranslationThrower.ThrowTranslatedException(ex, "Operation: Delete. Filename: " & args.FilenameOnRecord & " Account Unique ID: " & args.AccountUniqueId)
		End Try
		If args.IsAsync Then
			' The event carries a new, empty argument object, so it does not say which file was
			' deleted.
			RaiseEvent FileDeleted(Me, New FileDeletedFromCloudEventArgs())
		End If
	End Sub

	''' <summary>
	''' Argument order here is file name first, then account id, which is the reverse of the folder
	''' methods.
	''' </summary>
	Public Sub DeleteFile(ByVal filenameOnRecord As String, ByVal accountUniqueId As String) Implements ICloudFileStorage.Delete
		DeleteFileThread(New DeleteFileThreadArgs With {.AccountUniqueId = accountUniqueId, .FilenameOnRecord = filenameOnRecord, .IsAsync = False})
	End Sub

	Public Sub DeleteFileAsync(ByVal filenameOnRecord As String, ByVal accountUniqueId As String) Implements ICloudFileStorage.DeleteAsync
		Dim worker As New Threading.Thread(AddressOf DeleteFileThread)
		worker.Start(New DeleteFileThreadArgs With {.AccountUniqueId = accountUniqueId, .FilenameOnRecord = filenameOnRecord, .IsAsync = True})
	End Sub

	''' <summary>
	''' Saves the object to SaveToDirectory combined with the full record name, so the record's
	''' relative directories are rebuilt locally under that directory.
	''' </summary>
	Private Function DownloadFileThread(ByVal args As DownloadFileThreadArgs) As FileDownloadedFromCloudEventArgs
		ValidateCanCallFunction()

		Dim Filename As String = Path.Combine(args.SaveToDirectory, args.FilenameOnRecord)

		'Ensure the directory structure exists
		Directory.CreateDirectory(Path.GetDirectoryName(Filename))
		Dim FolderName As String = CreateFolderName(args.AccountUniqueId, args.FilenameOnRecord)

		Try
			Dim CFConnection As Connection = CreateRackspaceConnection()
			CFConnection.GetStorageItem(FolderName, Path.GetFileName(args.FilenameOnRecord), Filename)
		Catch ex As Exception
			CloudStorageExceptionTranslationThrower.ThrowTranslatedException(ex, "Operation: Download. Filename: " & args.FilenameOnRecord & " Account Unique ID: " & args.AccountUniqueId)
		End Try

		' Reports the same local path that the download was written to.
		Dim dargs As New FileDownloadedFromCloudEventArgs With {.LocalFilename = Path.Combine(args.SaveToDirectory, args.FilenameOnRecord)}
		If args.IsAsync Then RaiseEvent FileDownloaded(Me, dargs)
		Return dargs
	End Function

	Public Function DownloadFile(ByVal SaveToDirectory As String, ByVal FilenameOnRecord As String, ByVal AccountUniqueID As String) As FileDownloadedFromCloudEventArgs Implements ICloudFileStorage.Download
        Return DownloadFileThread(New DownloadFileThreadArgs With {.AccountUniqueId = AccountUniqueID, .FilenameOnRecord = FilenameOnRecord, .SaveToDirectory = SaveToDirectory, .IsAsync = False})
	End Function

	Public Sub DownloadFileAsync(ByVal SaveToDirectory As String, ByVal FilenameOnRecord As String, ByVal AccountUniqueID As String) Implements ICloudFileStorage.DownloadAsync
		Dim worker As New Threading.Thread(AddressOf DownloadFileThread)
		worker.Start(New DownloadFileThreadArgs With {.AccountUniqueId = AccountUniqueID, .FilenameOnRecord = FilenameOnRecord, .SaveToDirectory = SaveToDirectory, .IsAsync = True})
	End Sub

	''' <summary>
	''' Ensures the container exists before putting the object. The metadata is converted to a
	''' dictionary for the library call.
	''' </summary>
	Private Function UploadFileThread(ByVal args As UploadFileThreadArgs) As FileUploadedToCloudEventArgs
		ValidateCanCallFunction()


		Dim FolderName As String = CreateFolderName(args.AccountUniqueId, args.FilenameOnRecord)
		Dim CFConnection As Connection = CreateRackspaceConnection()

		Dim foldervalid As Container
		Try
            ' Any failure when reading the container information is taken to mean the container is
            ' missing, and it is created. A failure during creation or during the put reaches the
            ' outer handler and is translated.
            Try
				foldervalid = CFConnection.GetContainerInformation(FolderName)
			Catch ex As FileNotFoundException
				'Create the folder
				CFConnection.CreateContainer(FolderName)
			Catch ex As Exception
                '	Ignore MossoAuthenticationException As I fear this should be interpreted as not found.
                CFConnection.CreateContainer(FolderName)
            End Try

            ' The object is sent from the local file path; the record's file name is used only to
            ' choose the container.
            CFConnection.PutStorageItem(FolderName, args.LocalFilename, ConvertNameValueCollectionToDictionary(args.MetaData))
        Catch ex As Exception
            CloudStorageExceptionTranslationThrower.ThrowTranslatedException(ex, "Operation: Upload. Filename: " & args.FilenameOnRecord & " Account Unique ID: " & args.AccountUniqueId)
        End Try

        ' Returns the local file name with an empty URL.
        Dim uarg As New FileUploadedToCloudEventArgs With {.LocalFilename = args.LocalFilename, .URL = String.Empty}
        If args.IsAsync Then RaiseEvent FileUploaded(Me, uarg)
        Return uarg
    End Function

	Public Function UploadFile(ByVal FilenameOnRecord As String, ByVal LocalFilename As String, ByVal AccountUniqueID As String, ByVal MetaData As Collections.Specialized.NameValueCollection) As FileUploadedToCloudEventArgs Implements ICloudFileStorage.Upload
		Return UploadFileThread(New UploadFileThreadArgs With {.AccountUniqueId = AccountUniqueID, .FilenameOnRecord = FilenameOnRecord, .LocalFilename = LocalFilename, .MetaData = MetaData, .IsAsync = False})
	End Function

	''' <summary>
	''' Starts the upload on a new thread and returns immediately. Completion is reported through
	''' FileUploaded.
	''' </summary>
	Public Sub UploadFileAsync(ByVal FilenameOnRecord As String, ByVal LocalFilename As String, ByVal AccountUniqueID As String, ByVal MetaData As Collections.Specialized.NameValueCollection) Implements ICloudFileStorage.UploadAsync
		Dim worker As New Threading.Thread(AddressOf UploadFileThread)
		worker.Start(New UploadFileThreadArgs With {.AccountUniqueId = AccountUniqueID, .FilenameOnRecord = FilenameOnRecord, .IsAsync = True, .LocalFilename = LocalFilename, .MetaData = MetaData})
	End Sub

	''' <summary>
	''' Reads the object's information and converts its metadata dictionary into a
	''' NameValueCollection for the caller.
	''' </summary>
	Private Function DownloadMetadataThread(ByVal args As DownloadMetadataThreadArgs) As MetadataDownloadedFromCloudEventArgs
		ValidateCanCallFunction()

		Dim CFConnection As Connection = CreateRackspaceConnection()
		Dim FolderName As String = CreateFolderName(args.AccountUniqueId, args.FilenameOnRecord)

		Dim info As StorageItemInformation = Nothing
		Try
			info = CFConnection.GetStorageItemInformation(FolderName, Path.GetFileName(args.FilenameOnRecord))
		Catch ex As Exception
			CloudStorageExceptionTranslationThrower.ThrowTranslatedException(ex, "Operation: Download Metadata. Filename: " & args.FilenameOnRecord & " Account Unique ID: " & args.AccountUniqueId)
		End Try

		Dim dmargs As New MetadataDownloadedFromCloudEventArgs With {.Metadata = ConvertDictionaryToNameValueCollection(info.Metadata)}
		If args.IsAsync Then RaiseEvent MetadataDownloaded(Me, dmargs)
		Return dmargs
	End Function

	Public Function DownloadMetadata(ByVal AccountUniqueId As String, ByVal FilenameOnRecord As String) As MetadataDownloadedFromCloudEventArgs Implements ICloudFileStorage.DownloadMetadata
		Return DownloadMetadataThread(New DownloadMetadataThreadArgs With {.AccountUniqueId = AccountUniqueId, .FilenameOnRecord = FilenameOnRecord, .IsAsync = False})
	End Function

	Public Sub DownloadMetadataAsync(ByVal AccountUniqueId As String, ByVal FilenameOnRecord As String) Implements ICloudFileStorage.DownloadMetadataAsync
		Dim worker As New Threading.Thread(AddressOf DownloadMetadataThread)
		worker.Start(New DownloadMetadataThreadArgs With {.AccountUniqueId = AccountUniqueId, .FilenameOnRecord = FilenameOnRecord, .IsAsync = True})
	End Sub

	''' <summary>
	''' Deletes every container whose name starts with the account id, ignoring case. It deletes
	''' them one after another and records each name after its delete returns.
	''' </summary>
	Private Function DeleteAllAccountArtifactsThread(ByVal args As DeleteAllAccountArtifactsThreadArgs) As DeleteAllAccountArtifactsEventArgs
		ValidateCanCallFunction()

        Dim CFConnection As Connection = CreateRackspaceConnection()
        Dim args2 As New DeleteAllAccountArtifactsEventArgs With {.AccountUniqueId = args.AccountUniqueId, .FoldersRemoved = New Generic.List(Of String)}
		Dim FolderList As List(Of String) = CFConnection.GetContainers()

		' Upper-casing both sides makes the prefix test case-insensitive; for example, "a1.docs"
		' matches the account id "A1".
		Dim FolderListToDelete As List(Of String) = FolderList.Where(Function(x) x.ToUpper.StartsWith(args.AccountUniqueId.ToUpper)).ToList()
		FolderListToDelete.ForEach(Sub(x)
                                       ' The container name found in the list is passed on as the
                                       ' record name. DeleteFolder then derives a container name
                                       ' from it again and treats a missing container as already
                                       ' deleted.
                                       DeleteFolder(args.AccountUniqueId, x)
                                       args2.FoldersRemoved.Add(x)
                                   End Sub)
        ' If any delete throws, the loop stops, the remaining containers are kept and no event is
        ' raised.
        If args.IsAsync Then
            RaiseEvent AllAccountArtifactsDeleted(Me, args2)
        End If
        Return args2
    End Function

	Public Function DeleteAllAccountArtifacts(ByVal AccountUniqueId As String) As DeleteAllAccountArtifactsEventArgs Implements ICloudFileStorage.DeleteAllAccountArtifacts
		Return DeleteAllAccountArtifactsThread(New DeleteAllAccountArtifactsThreadArgs With {.IsAsync = False, .AccountUniqueId = AccountUniqueId})
	End Function

	Public Sub DeleteAllAccountArtifactsAsync(ByVal AccountUniqueId As String) Implements ICloudFileStorage.DeleteAllAccountArtifactsAsync
		Dim worker As New Threading.Thread(AddressOf DeleteAllAccountArtifactsThread)
		worker.Start(New DeleteAllAccountArtifactsThreadArgs With {.IsAsync = True, .AccountUniqueId = AccountUniqueId})
	End Sub

	''' <summary>
	''' Only a not-found exception is turned into False; any other failure propagates untranslated.
	''' </summary>
	Public Function FileExists(ByVal FilenameOnRecord As String, ByVal AccountUniqueId As String) As Boolean Implements ICloudFileStorage.FileExists
		ValidateCanCallFunction()
		Dim FolderName As String = CreateFolderName(AccountUniqueId, FilenameOnRecord)
		Dim CFConnection As Connection = CreateRackspaceConnection()
		Try
			Dim finfo As StorageItemInformation = CFConnection.GetStorageItemInformation(FolderName, Path.GetFileName(FilenameOnRecord))
			If finfo IsNot Nothing Then
				Return True
			Else
				Return False
			End If
		Catch ex As StorageItemNotFoundException
			Return False
		End Try
	End Function

	''' <summary>
	''' The container name is derived the same way as for files, so a name containing a dot loses
	''' its last segment. For example, "A1" with "docs.v2" checks container "A1". Only a not-found
	''' exception gives False; other failures propagate.
	''' </summary>
	Public Function FolderExists(ByVal AccountUniqueId As String, ByVal ContainerName As String) As Boolean Implements ICloudFileStorage.FolderExists
		ValidateCanCallFunction()
		Dim FolderName As String = CreateFolderName(AccountUniqueId, ContainerName)
		Dim CFConnection As Connection = CreateRackspaceConnection()
		Try
			Dim finfo As Container = CFConnection.GetContainerInformation(FolderName)
			If finfo IsNot Nothing Then
				Return True
			Else
				Return False
			End If
		Catch ex As ContainerNotFoundException
			Return False
		End Try
	End Function
End Class
