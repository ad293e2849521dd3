''' <summary>
''' Reports whether the process runs on a test or developer machine by reading the IsTestMachine and
''' IsDeveloper environment variables. Each counts only when its value is TRUE in any letter case,
''' and a missing variable counts as false.
''' </summary>
Public Module SystemSelector
    Public Function IsTestMachine() As Boolean
        Return System.Environment.GetEnvironmentVariable("IsTestMachine") IsNot Nothing AndAlso _
               System.Environment.GetEnvironmentVariable("IsTestMachine").ToUpper = "TRUE"
    End Function

    Public Function IsDeveloperMachine() As Boolean
        Return System.Environment.GetEnvironmentVariable("IsDeveloper") IsNot Nothing AndAlso _
                System.Environment.GetEnvironmentVariable("IsDeveloper").ToUpper = "TRUE"
    End Function

    Public Function IsTestOrDeveloperMachine() As Boolean
        Return IsTestMachine() Or IsDeveloperMachine()
    End Function
End Module
