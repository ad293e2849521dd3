Partial Class frmAgents

    ''' <summary>
    ''' Runs on Cachethrd: reloads the shared agent list, one reload at a time.
    ''' </summary>
    Private Sub LoadCacheThread()
        SyncLock cacheLock
            CheckgCache()
            gCache.RefreshAgentsCache(True)
        End SyncLock
    End Sub

End Class
