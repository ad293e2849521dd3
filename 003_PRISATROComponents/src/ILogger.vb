''' <summary>
''' Contract for loggers that open a destination with level parameters, write topic messages, test
''' levels and close.
''' </summary>
Friend Interface ILogger

    Function Initialize(ByVal strLogDestination As String, ByVal strLogParms As String) As Boolean

    Function Destroy() As Boolean

    Function Log(ByVal strTopic As String, ByVal strMessage As String) As Boolean

    Function ShouldLog(ByVal strLevel As String) As Boolean

End Interface
