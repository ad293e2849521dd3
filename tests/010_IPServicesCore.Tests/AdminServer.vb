Imports System.Diagnostics
Imports System.Net.Sockets

''' <summary>
''' The SQL Server stand-in (stubs/SqlServer, 127.0.0.1, port IP_SQL_PORT or 14330, started by its start.sh when
''' nothing listens) with the IPAdmin database of 009's IPAdmin.sql, made when missing: the code under test names
''' "USE IPAdmin" itself. Each test works on an account of its own. IPCoreLib's IP_SQLSERVER setting points the
''' services' connection strings at the stand-in.
''' </summary>
Public Class AdminServer

    Public ReadOnly Property Port As Integer
        Get
            Dim env = Environment.GetEnvironmentVariable("IP_SQL_PORT")
            Return If(String.IsNullOrEmpty(env), 14330, Integer.Parse(env))
        End Get
    End Property

    Public ReadOnly Property Server As String
        Get
            Return "Data Source=127.0.0.1," & Port & ";User ID=iptest;Password=pw;"
        End Get
    End Property

    Public Sub New()
        EnsureRunning()
        Environment.SetEnvironmentVariable("IP_SQLSERVER", Server)
        Using c As New SqlConnection(Server & "Initial Catalog=master;")
            c.Open()
            Using cmd As New SqlCommand("SELECT COUNT(1) FROM sys.databases WHERE name = 'IPAdmin'", c)
                If CInt(cmd.ExecuteScalar()) > 0 Then Return
            End Using
            Dim script = File.ReadAllText(Path.Combine(RepositoryRoot(), "009_IPServices", "src", "Scripts", "IPAdmin.sql"))
            For Each batch In System.Text.RegularExpressions.Regex.Split(script, "^\s*GO\s*$", System.Text.RegularExpressions.RegexOptions.Multiline Or System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                If batch.Trim().Length > 0 Then Execute(c, batch)
            Next
        End Using
    End Sub

    Public Sub Execute(sql As String, ParamArray parameters As SqlParameter())
        Using c As New SqlConnection(Server & "Initial Catalog=IPAdmin;")
            c.Open()
            Execute(c, sql, parameters)
        End Using
    End Sub

    Private Shared Sub Execute(c As SqlConnection, sql As String, ParamArray parameters As SqlParameter())
        Using cmd As New SqlCommand(sql, c)
            cmd.Parameters.AddRange(parameters)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Sub EnsureRunning()
        Try
            Using t As New TcpClient()
                t.Connect("127.0.0.1", Port)
                Return
            End Using
        Catch ex As SocketException
        End Try
        Using p = Process.Start(New ProcessStartInfo("bash", """" & Path.Combine(RepositoryRoot(), "stubs", "SqlServer", "start.sh") & """") With {.UseShellExecute = False})
            p.WaitForExit()
        End Using
    End Sub

    Private Shared Function RepositoryRoot() As String
        Dim dir = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        While dir IsNot Nothing AndAlso Not Directory.Exists(Path.Combine(dir.FullName, "stubs"))
            dir = dir.Parent
        End While
        Return dir.FullName
    End Function
End Class
