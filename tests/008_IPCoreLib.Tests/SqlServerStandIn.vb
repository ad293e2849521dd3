Imports System.Diagnostics
Imports System.IO
Imports System.Net.Sockets

''' <summary>
''' The SQL Server stand-in (stubs/SqlServer) on 127.0.0.1, port IP_SQL_PORT or 14330, started by its start.sh when
''' nothing listens. Points IPCoreLib's connection strings at it through the IP_SQLSERVER setting. Linked into the
''' other test projects that use the stand-in.
''' </summary>
Public NotInheritable Class SqlServerStandIn

    Public Shared ReadOnly Property Port As Integer
        Get
            Dim env = Environment.GetEnvironmentVariable("IP_SQL_PORT")
            Return If(String.IsNullOrEmpty(env), 14330, Integer.Parse(env))
        End Get
    End Property

    Public Shared ReadOnly Property Server As String
        Get
            Return "Data Source=127.0.0.1," & Port & ";User ID=iptest;Password=pw;"
        End Get
    End Property

    ''' <summary>Starts the stand-in if needed, sets IP_SQLSERVER and makes a database with the given script batches.</summary>
    Public Shared Function CreateDatabase(prefix As String, ParamArray batches As String()) As String
        EnsureRunning()
        Environment.SetEnvironmentVariable("IP_SQLSERVER", Server)
        Dim name = prefix & Guid.NewGuid().ToString("N").Substring(0, 8)
        Using c As New SqlConnection(Server & "Initial Catalog=master;")
            c.Open()
            Run(c, "CREATE DATABASE [" & name & "]")
            For Each batch In batches
                Run(c, "USE [" & name & "];" & vbLf & batch)
            Next
        End Using
        Return name
    End Function

    Public Shared Sub DropDatabase(name As String)
        SqlConnection.ClearAllPools()
        Using c As New SqlConnection(Server & "Initial Catalog=master;")
            c.Open()
            Run(c, "DROP DATABASE [" & name & "]")
        End Using
    End Sub

    ''' <summary>The batch of 009's agency schema script (ipdbcreate.sql) that creates the named table.</summary>
    Public Shared Function AgencyTableScript(table As String) As String
        Dim script = File.ReadAllText(Path.Combine(RepositoryRoot(), "009_IPServices", "src", "Scripts", "ipdbcreate.sql"))
        Dim batches = System.Text.RegularExpressions.Regex.Split(script, "^\s*GO\s*$", System.Text.RegularExpressions.RegexOptions.Multiline Or System.Text.RegularExpressions.RegexOptions.IgnoreCase)
        Return batches.First(Function(b) b.Contains("CREATE TABLE [dbo].[" & table & "]"))
    End Function

    Friend Shared Sub Run(c As SqlConnection, sql As String)
        Using cmd As New SqlCommand(sql, c)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Friend Shared Function RepositoryRoot() As String
        Dim dir = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        While dir IsNot Nothing AndAlso Not Directory.Exists(Path.Combine(dir.FullName, "stubs"))
            dir = dir.Parent
        End While
        Return dir.FullName
    End Function

    Friend Shared Sub EnsureRunning()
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
End Class
