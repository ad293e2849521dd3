' Collects timing lines in shared state for the whole application. Start records a start time that
' also serves as the first lap mark. Each Lap measures from the previous lap or from Start,
' TotalTime measures from Start, and both add a formatted line to a shared list. FlushToFile
' writes the collected lines out and can clear them through Reset.
Imports System.IO

Public Class Stopwatch
    ''' <summary>
    ''' Until Start is called, both marks hold the time the class was first used.
    ''' </summary>
    Private Shared m_dtStartTime As DateTime = Now
    Private Shared m_dtLastTime As DateTime = Now

    Private Shared m_lstLaps As New List(Of String)

    Private Sub New()
    End Sub

    Public Shared Sub FlushToFile(Optional ByVal strFile As String = "", Optional ByVal bClearLaps As Boolean = False)
        Dim strLap As String

        ' Errors opening or writing the file are caught and ignored, and the optional clear still
        ' runs afterwards.
        Try

            If String.IsNullOrEmpty(strFile) Then _
                strFile = My.Application.Info.DirectoryPath & "\stopwatch.txt"

            Dim w As TextWriter, doExists As Boolean

            doExists = File.Exists(strFile)
            If doExists Then
                w = File.AppendText(strFile)
            Else
                w = File.CreateText(strFile)
            End If

            Try
                For Each strLap In m_lstLaps
                    w.WriteLine(strLap)
                Next

                w.Flush()
            Finally
                w.Close()
            End Try

        Catch ex As Exception

        End Try

        If bClearLaps = True Then Reset()

    End Sub

    Public Shared Sub FlushToOutput(Optional ByVal bClearLaps As Boolean = False)
        Dim strLap As String

        For Each strLap In m_lstLaps
        Next

        If bClearLaps = True Then Reset()

    End Sub

    Public Shared Function Lap(Optional ByVal strLapText As String = "LAP") As String
        Dim dtDate As DateTime = Now
        Dim tspLap As TimeSpan = New TimeSpan(dtDate.Ticks - m_dtLastTime.Ticks)
        Dim strReturnString As String = String.Empty

        ' For example, a lap 1.5 seconds after the last mark gives the padded text followed by
        ' 0:0:1:500.
        strReturnString = String.Format("{0} {1}:{2}:{3}:{4:N0}", strLapText.PadRight(50), tspLap.Hours, tspLap.Minutes, tspLap.Seconds, tspLap.Milliseconds)

        m_lstLaps.Add(strReturnString)

        ' Moving the mark makes the next lap measure only from here. TotalTime leaves this mark
        ' unchanged.
        m_dtLastTime = Now

        Lap = strReturnString
    End Function

    Public Shared Function TotalTime(Optional ByVal strText As String = "*TOTAL TIME") As String
        Dim dtDate As DateTime = Now
        Dim tspLap As TimeSpan = New TimeSpan(dtDate.Ticks - m_dtStartTime.Ticks)
        Dim strReturnString As String = String.Empty

        strReturnString = String.Format("{0} {1}:{2}:{3}:{4:N0}", strText.PadRight(50), tspLap.Hours, tspLap.Minutes, tspLap.Seconds, tspLap.Milliseconds)

        m_lstLaps.Add(strReturnString)

        TotalTime = strReturnString
    End Function

    ''' <summary>
    ''' This clears the collected lines only, and the timing marks stay until Start is called.
    ''' </summary>
    Public Shared Sub Reset()
        m_lstLaps.Clear()
    End Sub


    Public Shared Sub Start(Optional ByVal bReset As Boolean = False)
        If bReset Then Reset()
        m_dtStartTime = Now : m_dtLastTime = m_dtStartTime
    End Sub
End Class
