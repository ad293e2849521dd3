Imports System.Diagnostics
Imports System.IO
Imports System.Net.Sockets

''' <summary>
''' What the SqlHelper tests share: the SQL Server stand-in (stubs/SqlServer) on 127.0.0.1, port from IP_SQL_PORT (default
''' 14330), started by its start.sh when nothing listens there, and one database made for this test run.
''' </summary>
Public Class StandInDatabase
    Implements IDisposable

    Public ReadOnly Port As Integer
    Public ReadOnly DatabaseName As String = "IP_SqlHelperTests_" & Guid.NewGuid().ToString("N").Substring(0, 8)

    Public Sub New()
        Dim env = Environment.GetEnvironmentVariable("IP_SQL_PORT")
        Port = If(String.IsNullOrEmpty(env), 14330, Integer.Parse(env))
        EnsureRunning()
        Using c As New SqlConnection(ConnectionStringFor("master"))
            c.Open()
            Run(c, "CREATE DATABASE [" & DatabaseName & "]")
        End Using
        Using c As New SqlConnection(ConnectionString)
            c.Open()
            Run(c, "CREATE TABLE dbo.tblPayments (paymentID int IDENTITY(1,1) PRIMARY KEY, payer nvarchar(50) NOT NULL UNIQUE, amount money NULL, paid datetime NULL)")
        End Using
    End Sub

    ''' <summary>The desktop's connection string shape (Setup.ServerConfig): TLS on, SQL login.</summary>
    Public Function ConnectionStringFor(database As String) As String
        Return "Server=127.0.0.1," & Port & ";Persist Security Info=True;Encrypt=True; Database=" & database & "; User Id='iptest';Password='pw';Application Name='IP Tests';"
    End Function

    Public ReadOnly Property ConnectionString As String
        Get
            Return ConnectionStringFor(DatabaseName)
        End Get
    End Property

    Private Shared Sub Run(c As SqlConnection, sql As String)
        Using cmd As New SqlCommand(sql, c)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Function Listening() As Boolean
        Try
            Using t As New TcpClient()
                t.Connect("127.0.0.1", Port)
                Return True
            End Using
        Catch ex As SocketException
            Return False
        End Try
    End Function

    ''' <summary>start.sh starts the stand-in when nothing listens on the port, and makes Mono trust its certificate.</summary>
    Private Sub EnsureRunning()
        Dim dir = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        While dir IsNot Nothing AndAlso Not File.Exists(Path.Combine(dir.FullName, "stubs", "SqlServer", "start.sh"))
            dir = dir.Parent
        End While
        If dir IsNot Nothing Then
            Using p = Process.Start(New ProcessStartInfo("bash", """" & Path.Combine(dir.FullName, "stubs", "SqlServer", "start.sh") & """") With {.UseShellExecute = False})
                p.WaitForExit()
            End Using
        End If
        If Not Listening() Then Throw New InvalidOperationException("The SQL Server stand-in does not listen on 127.0.0.1:" & Port & "; run stubs/SqlServer/start.sh.")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SqlConnection.ClearAllPools()
        Try
            Using c As New SqlConnection(ConnectionStringFor("master"))
                c.Open()
                Run(c, "DROP DATABASE [" & DatabaseName & "]")
            End Using
        Catch ex As SqlException
        End Try
    End Sub
End Class
