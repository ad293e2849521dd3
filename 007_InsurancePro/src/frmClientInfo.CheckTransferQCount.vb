Partial Class frmClientInfo

    ''' <summary>
    ''' The number of cloud transfers still queued; the loading indicator stays until it is 0.
    ''' </summary>
    Private Function CheckTransferQCount() As Integer
        Return CloudStorage.CSManager.QueuedTransferCount()
    End Function

End Class
