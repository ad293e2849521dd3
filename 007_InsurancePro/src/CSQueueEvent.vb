''' <summary>
''' Carries one queue event: an action from the nested enum plus the Supplemental records it
''' concerns. The list starts empty rather than Nothing, so records can be added at once, though the
''' setter can replace it with Nothing.
''' </summary>
Public Class CSQueueEvent
    Private _QueueSupplemental As New List(Of BusinessObjects.Supplemental), _QEventAction As csQEventActions
    Public Property QueueSupplementals As List(Of BusinessObjects.Supplemental)
        Get
            Return _QueueSupplemental
        End Get
        Set(value As List(Of BusinessObjects.Supplemental))
            _QueueSupplemental = value
        End Set
    End Property

    Public Property QEventAction As csQEventActions
        Get
            Return _QEventAction
        End Get
        Set(value As csQEventActions)
            _QEventAction = value
        End Set
    End Property

    ''' <summary>
    ''' The type only stores the chosen action and runs nothing for it.
    ''' </summary>
    Public Enum csQEventActions
        LoadQ
        ResetQ
        CleanQ
        UploadFile
        DownloadFile
        DeleteFile
        TransferComplete
        SaveQueue
    End Enum

End Class
