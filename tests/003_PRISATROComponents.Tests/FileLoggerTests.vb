Imports System.IO
Imports PRISATRO.Components

Public Class FileLoggerTests

    <Fact>
    Public Sub LogWritesTimestampedLinesAfterTheStartMarkerAndNothingAfterDestroy()
        Dim path = IO.Path.GetTempFileName()
        Dim logger As New FileLogger()
        Assert.False(logger.Log("EARLY", "before initialize"))
        logger.Initialize(path, "ERROR,WARN")
        Assert.True(logger.Log("ERROR", "disk full"))
        logger.Destroy()
        Assert.False(logger.Log("LATE", "after destroy"))

        Dim lines = File.ReadAllLines(path)
        Assert.Equal(2, lines.Length)
        Assert.EndsWith(" - LOG START - New log start", lines(0))
        Assert.EndsWith(" - ERROR - disk full", lines(1))
        File.Delete(path)
    End Sub

    <Fact>
    Public Sub ShouldLogOnlyTheLevelsNamedInTheParameters()
        Dim path = IO.Path.GetTempFileName()
        Dim logger As New FileLogger()
        logger.Initialize(path, "ERROR,WARN")
        Assert.True(logger.ShouldLog("WARN"))
        Assert.False(logger.ShouldLog("DEBUG"))
        logger.Destroy()
        File.Delete(path)
    End Sub

End Class
