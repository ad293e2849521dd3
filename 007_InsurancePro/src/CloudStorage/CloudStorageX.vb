' Models one cloud storage transfer and its error. CSFile wraps a Supplemental record with the
' state of a single upload or download (mode, bytes moved, completion, purge and in-progress
' flags, measured length) and guards it with one per-instance lock so concurrent threads see each
' value whole. Some properties pass straight through to the wrapped record, while others live only
' on the wrapper and reach the record only when a caller copies them. CSError pairs an error code
' with a readable message derived from the code's name and an optional exception. Reset returns
' the progress fields to a fresh state while keeping the record, mode and completion data.
Imports com.mosso.api.model.exceptions
Imports com.mosso.api.model

Imports System.IO
Imports com.mosso.api
Imports System.Security.AccessControl
Imports System.Security.Principal

Namespace CloudStorage

    ''' <summary>
    ''' Every property getter and setter takes _LockObj, so each single read or write is atomic, but
    ''' reading two properties in a row is not one atomic step.
    ''' </summary>
    <Serializable()> _
    Public Class CSFile
        ''' <summary>
        ''' Reachable only from subclasses; gives the file an empty Supplemental so pass-through
        ''' properties have a record to work on, with mode left as Download and no callback.
        ''' </summary>
        Protected Sub New()
            Me._DataObject = New BusinessObjects.Supplemental
        End Sub

        ''' <summary>
        ''' Wraps an existing record for a transfer in the given mode; the callback is stored but
        ''' not invoked here.
        ''' </summary>
        Public Sub New(ByVal dataObject As BusinessObjects.Supplemental, ByVal transferMode As CSTransferMode, ByVal callback As CSFileDelegateCallback)
            Me._DataObject = dataObject
            Me._TransferMode = transferMode
            Me._DelegateCallback = callback
            ' Length is measured only when the file is already in the local cache; otherwise it
            ' stays -1, which PercentComplete treats as no progress.
            If Me.ExistsLocally Then
                Try
                    ' CInt throws OverflowException for files over Integer.MaxValue bytes, and any
                    ' error from the path lookup or FileInfo is swallowed, so in those cases
                    ' Length stays -1.
                    Me._Length = CInt(New IO.FileInfo(CSManager.GetLocalFilePath(Me._DataObject)).Length)
                Catch ex As Exception
                End Try
            End If
        End Sub

        ''' <summary>
        ''' Monitor locks are reentrant, which lets PercentComplete and ExistsLocally call other
        ''' locking members while already holding this one.
        ''' </summary>
        Protected _LockObj As Object = New Object
        Protected _BytesTransferred As Integer = 0
        Public Property BytesTransferred As Integer
            Get
                SyncLock _LockObj
                    Return _BytesTransferred
                End SyncLock
            End Get
            Set(value As Integer)
                SyncLock _LockObj
                    _BytesTransferred = value
                End SyncLock
            End Set
        End Property

        Protected _IsCompleted As Boolean = False
        Public Property IsCompleted As Boolean
            Get
                SyncLock _LockObj
                    Return _IsCompleted
                End SyncLock
            End Get
            Set(value As Boolean)
                SyncLock _LockObj
                    _IsCompleted = value
                End SyncLock
            End Set
        End Property

        ''' <summary>
        ''' Starts at a fixed early date literal rather than Date.MinValue and keeps it until a
        ''' caller assigns it; setting IsCompleted does not touch it.
        ''' </summary>
        Protected _CompletedDate As Date = #1/1/1900#
        Public Property CompletedDate As Date
            Get
                SyncLock _LockObj
                    Return _CompletedDate
                End SyncLock
            End Get
            Set(value As Date)
                SyncLock _LockObj
                    _CompletedDate = value
                End SyncLock
            End Set
        End Property

        ''' <summary>
        ''' FileName, FileNameAndPath, Md5hash, PrivateKey, UploadComplete and ToString all
        ''' dereference this record, so they throw if it is set to Nothing.
        ''' </summary>
        Protected _DataObject As BusinessObjects.Supplemental = Nothing
        Public Property DataObject As BusinessObjects.Supplemental
            Get
                SyncLock _LockObj
                    Return _DataObject
                End SyncLock
            End Get
            Set(value As BusinessObjects.Supplemental)
                SyncLock _LockObj
                    _DataObject = value
                End SyncLock
            End Set
        End Property

        ''' <summary>
        ''' Binary serialization skips NonSerialized fields and does not rerun their initializers,
        ''' so a restored CSFile has no callback, no error, IsTransferInProgress False and Length 0
        ''' rather than -1.
        ''' </summary>
        <NonSerialized()> _
        Protected _DelegateCallback As CSFileDelegateCallback = Nothing
        Public Property DelegateCallback As CSFileDelegateCallback
            Get
                SyncLock _LockObj
                    Return _DelegateCallback
                End SyncLock
            End Get
            Set(value As CSFileDelegateCallback)
                SyncLock _LockObj
                    _DelegateCallback = value
                End SyncLock
            End Set
        End Property

        <NonSerialized()> _
        Protected _Error As CSError = Nothing
        Public Property [Error] As CSError
            Get
                SyncLock _LockObj
                    Return _Error
                End SyncLock
            End Get
            Set(value As CSError)
                SyncLock _LockObj
                    _Error = value
                End SyncLock
            End Set
        End Property

        ''' <summary>
        ''' Asks CSManager on every call and stores nothing, so the answer can change between calls
        ''' as the local cache changes.
        ''' </summary>
        Public ReadOnly Property ExistsLocally As Boolean
            Get
                SyncLock _LockObj
                    Return CSManager.FileExistsInLocalCache(Me.DataObject)
                End SyncLock
            End Get
        End Property

        ''' <summary>
        ''' Strips the directory part of the stored path, for example C:\Docs\policy.pdf gives
        ''' policy.pdf.
        ''' </summary>
        Public ReadOnly Property FileName As String
            Get
                SyncLock _LockObj
                    Return Path.GetFileName(DataObject.FileName)
                End SyncLock
            End Get
        End Property

        ''' <summary>
        ''' Unlike FileName this is the full path exactly as stored, and assigning it rewrites the
        ''' record's FileName, which FileName and ToString then reflect.
        ''' </summary>
        Public Property FileNameAndPath As String
            Get
                SyncLock _LockObj
                    Return DataObject.FileName
                End SyncLock
            End Get
            Set(value As String)
                SyncLock _LockObj
                    DataObject.FileName = value
                End SyncLock
            End Set
        End Property

        ''' <summary>
        ''' True whenever an error object is attached; Reset clears it, as does assigning Nothing
        ''' through the Error setter.
        ''' </summary>
        Public ReadOnly Property HasError As Boolean
            Get
                SyncLock _LockObj
                    Return _Error IsNot Nothing
                End SyncLock
            End Get
        End Property

        Protected _IsPurgePending As Boolean = False
        Public Property IsPurgePending As Boolean
            Get
                SyncLock _LockObj
                    Return _IsPurgePending
                End SyncLock
            End Get
            Set(value As Boolean)
                SyncLock _LockObj
                    _IsPurgePending = value
                End SyncLock
            End Set
        End Property

        <NonSerialized()> _
        Protected _IsTransferInProgress As Boolean = False
        Public Property IsTransferInProgress As Boolean
            Get
                SyncLock _LockObj
                    Return _IsTransferInProgress
                End SyncLock
            End Get
            Set(value As Boolean)
                SyncLock _LockObj
                    _IsTransferInProgress = value
                End SyncLock
            End Set
        End Property

        ''' <summary>
        ''' A caller tracking progress must set a positive Length for PercentComplete to report
        ''' anything above 0.
        ''' </summary>
        <NonSerialized()> _
        Protected _Length As Integer = -1
        Public Property Length As Integer
            Get
                SyncLock _LockObj
                    Return _Length
                End SyncLock
            End Get
            Set(value As Integer)
                SyncLock _LockObj
                    _Length = value
                End SyncLock
            End Set
        End Property

        ''' <summary>
        ''' This, PrivateKey and UploadComplete pass straight through to the record, so values land
        ''' on the Supplemental itself; the lock covers this access, not other holders of the same
        ''' record.
        ''' </summary>
        Public Property Md5hash As String
            Get
                SyncLock _LockObj
                    Return Me.DataObject.Md5Hash
                End SyncLock
            End Get
            Set(value As String)
                SyncLock _LockObj
                    Me.DataObject.Md5Hash = value
                End SyncLock
            End Set
        End Property

        ''' <summary>
        ''' Rounded share of Length moved so far; a Length of zero or below yields 0 instead of
        ''' dividing by zero.
        ''' </summary>
        Public ReadOnly Property PercentComplete() As Integer
            Get
                SyncLock _LockObj
                    If Me.Length > 0 Then
                        ' The division is done as Double and CInt rounds halves to even: 512 of
                        ' 2048 bytes gives 25, 1 of 3 gives 33, 1 of 8 (12.5) gives 12, and
                        ' BytesTransferred above Length gives more than 100.
                        Return CInt(_BytesTransferred / Me.Length * 100)
                    Else
                        Return 0
                    End If
                End SyncLock
            End Get
        End Property

        Public Property PrivateKey As Byte()
            Get
                SyncLock _LockObj
                    Return Me.DataObject.PrivateKey
                End SyncLock
            End Get
            Set(value As Byte())
                SyncLock _LockObj
                    Me.DataObject.PrivateKey = value
                End SyncLock
            End Set
        End Property

        Public Property UploadComplete As Boolean
            Get
                SyncLock _LockObj
                    Return Me.DataObject.UpLoadComplete
                End SyncLock
            End Get
            Set(value As Boolean)
                SyncLock _LockObj
                    Me.DataObject.UpLoadComplete = value
                End SyncLock
            End Set
        End Property

        ''' <summary>
        ''' Set to the local time at which the instance was created, unless overwritten later.
        ''' </summary>
        Protected _QueueDate As Date = DateAndTime.Now
        Public Property QueueDate As Date
            Get
                SyncLock _LockObj
                    Return _QueueDate
                End SyncLock
            End Get
            Set(value As Date)
                SyncLock _LockObj
                    _QueueDate = value
                End SyncLock
            End Set
        End Property

        Protected _TransferMode As CSTransferMode = CSTransferMode.Download
        Public Property TransferMode As CSTransferMode
            Get
                SyncLock _LockObj
                    Return _TransferMode
                End SyncLock
            End Get
            Set(value As CSTransferMode)
                SyncLock _LockObj
                    _TransferMode = value
                End SyncLock
            End Set
        End Property

        ''' <summary>
        ''' Each instance gets a new Guid when created; the setter lets an existing identity be
        ''' assigned, and it is independent of the record's RecordID.
        ''' </summary>
        Protected _UniqueID As Guid = Guid.NewGuid()
        Public Property UniqueID As Guid
            Get
                SyncLock _LockObj
                    Return _UniqueID
                End SyncLock
            End Get
            Set(value As Guid)
                SyncLock _LockObj
                    _UniqueID = value
                End SyncLock
            End Set
        End Property

        ''' <summary>
        ''' Clears progress, error and the in-progress flag in one locked step so no reader sees a
        ''' half-reset file; IsCompleted, CompletedDate, Length, IsPurgePending, the record and the
        ''' mode keep their values.
        ''' </summary>
        Public Sub Reset()
            SyncLock _LockObj
                _BytesTransferred = 0
                _Error = Nothing
                _IsTransferInProgress = False
            End SyncLock
        End Sub

        ''' <summary>
        ''' Gives record id, quoted full path and mode, for example 42, "C:\Docs\a.pdf", Download,
        ''' reading through the locking getters.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return String.Format("{0}, ""{1}"", {2}", Me.DataObject.RecordID, Me.DataObject.FileName, Me.TransferMode.ToString)
        End Function

    End Class

    ''' <summary>
    ''' Unlike CSFile, this type takes no lock around its fields.
    ''' </summary>
    Public Class CSError
        ''' <summary>
        ''' Leaves ErrorCode at Unknown_Error but ErrorMessage empty, because only the other
        ''' constructor and the ErrorCode setter derive the message.
        ''' </summary>
        Public Sub New()
        End Sub
        Public Sub New(ByVal errorCode As CSErrorCode)
            Me._ErrorCode = errorCode
            ' The message is the enum member name with underscores turned into spaces, so
            ' Unknown_Error becomes Unknown Error.
            Me._ErrorMessage = Me._ErrorCode.ToString.Replace("_", " ")
        End Sub

        Private _ErrorCode As CSErrorCode = CSErrorCode.Unknown_Error
        Public Property ErrorCode As CSErrorCode
            Get
                Return _ErrorCode
            End Get
            Set(value As CSErrorCode)
                _ErrorCode = value
                ' Setting the code always regenerates the message and overwrites any custom text,
                ' so custom text must be assigned after ErrorCode.
                Me._ErrorMessage = Me._ErrorCode.ToString.Replace("_", " ")
            End Set
        End Property

        Private _ErrorMessage As String = String.Empty
        Public Property ErrorMessage As String
            Get
                Return _ErrorMessage
            End Get
            Set(value As String)
                _ErrorMessage = value
            End Set
        End Property

        Private _Exception As Exception = Nothing
        ''' <summary>
        ''' XmlSerializer skips the exception, so only the code and message survive an XML round
        ''' trip.
        ''' </summary>
        <Xml.Serialization.XmlIgnore()> _
        Public Property [Exception] As Exception
            Get
                Return _Exception
            End Get
            Set(value As Exception)
                _Exception = value
            End Set
        End Property
    End Class

End Namespace
