Imports PRISATROLib.Utilities

''' <summary>
''' Classifies failures by message text alone. Only ex.Message is checked, not an error number or
''' InnerException, and a Nothing ex throws. Matching ignores case under the current culture.
''' </summary>
Module ErrorHandling

    ''' <summary>
    ''' Tests the exception if it not auto recoverable. Designed mainly for database connections. Does not work if database login info is wrong.
    ''' </summary>
    ''' <remarks>Does not account for specific error codes on database connections.</remarks>
    Public Function ExceptionIsRetryable(ByVal ex As Exception) As Boolean
        'Catch an error with the timeout values being exceeded.  This is usually a db that is unreachable or extremely busy.
        If ex.Message.StartsWith("Timeout expired.", StringComparison.CurrentCultureIgnoreCase) OrElse _
            ex.Message.EndsWith("No such host is known.)", StringComparison.CurrentCultureIgnoreCase) OrElse _
            ex.Message.EndsWith("The semaphore timeout period has expired.)", StringComparison.CurrentCultureIgnoreCase) OrElse _
            ex.Message.EndsWith("The specified network name is no longer available.)", StringComparison.CurrentCultureIgnoreCase) OrElse _
            ex.Message.EndsWith("An existing connection was forcibly closed by the remote host.)", StringComparison.CurrentCultureIgnoreCase) OrElse _
            ex.Message.EndsWith("The requested name is valid, but no data of the requested type was found.)", StringComparison.CurrentCultureIgnoreCase) OrElse _
            ex.Message.EndsWith("No connection could be made because the target machine actively refused it.)", StringComparison.CurrentCultureIgnoreCase) OrElse _
            ex.Message.EndsWith("An established connection was aborted by the software in your host machine.)", StringComparison.CurrentCultureIgnoreCase) OrElse _
            ex.Message.EndsWith("A connection attempt failed because the connected party did not properly respond " & _
                                "after a period of time, or established connection failed because connected host " & _
                                "has failed to respond.)", StringComparison.CurrentCultureIgnoreCase) Then
            ' The timeout text is matched as a prefix. Every other phrase is a suffix that
            ' includes the closing parenthesis, so it must end the message exactly.
            Return True
        End If
        ' Anything unmatched, wrong login details included, counts as not retryable.
        Return False
    End Function

End Module
