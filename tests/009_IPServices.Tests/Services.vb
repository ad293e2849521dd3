Imports System.Diagnostics
Imports System.IO
Imports System.Net.Sockets

''' <summary>
''' 009's services as they are hosted: 009_IPServices/start.sh (xsp4 on 127.0.0.1, port IPSERVICES_PORT or 8089, beside
''' the SQL Server stand-in on IP_SQL_PORT or 14330, with the demo account 999999) when nothing listens there; stopped
''' at the end if started here.
''' </summary>
Public Class Services
    Implements IDisposable

    Public Shared ReadOnly AuthKey As Guid = Guid.Empty
    Public Shared ReadOnly DemoAccount As New AccountInfo With {.AccountID = "999999", .UniqueID = Guid.Empty}
    Public ReadOnly Port As Integer = PortSetting("IPSERVICES_PORT", 8089)
    Public ReadOnly SqlPort As Integer = PortSetting("IP_SQL_PORT", 14330)
    Private ReadOnly _Started As Boolean

    Public Sub New()
        _Started = Not Listening(Port)
        RunScript("start.sh")
    End Sub

    Public Function Url(service As String) As String
        Return "http://127.0.0.1:" & Port & "/" & service & ".asmx"
    End Function

    ''' <summary>A SQL login on the stand-in, with the database given.</summary>
    Public Function SqlConnectionString(database As String) As String
        Return "Data Source=127.0.0.1," & SqlPort & ";Initial Catalog=" & database & ";User ID=iptest;Password=pw;"
    End Function

    Private Shared Function PortSetting(name As String, defaultPort As Integer) As Integer
        Dim value = Environment.GetEnvironmentVariable(name)
        Return If(String.IsNullOrEmpty(value), defaultPort, Integer.Parse(value))
    End Function

    Private Shared Function Listening(port As Integer) As Boolean
        Try
            Using c As New TcpClient("127.0.0.1", port)
                Return True
            End Using
        Catch ex As SocketException
            Return False
        End Try
    End Function

    Private Shared Sub RunScript(name As String)
        Dim dir = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        While dir IsNot Nothing AndAlso Not Directory.Exists(Path.Combine(dir.FullName, "009_IPServices"))
            dir = dir.Parent
        End While
        Dim info As New ProcessStartInfo("bash", """" & Path.Combine(dir.FullName, "009_IPServices", name) & """") With {.UseShellExecute = False, .RedirectStandardError = True}
        Using p = Process.Start(info)
            Dim errors = p.StandardError.ReadToEnd()
            p.WaitForExit()
            If p.ExitCode <> 0 Then Throw New InvalidOperationException(name & " failed: " & errors)
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If _Started Then RunScript("stop.sh")
    End Sub
End Class

''' <summary>The desktop's AccountInfo as the services take it.</summary>
Public Class AccountInfo
    Public Property AccountID As String
    Public Property UniqueID As Guid
End Class
