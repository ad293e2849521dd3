Imports System.IO

''' <summary>
''' The SQL Server stand-in (stubs/SqlServer, 127.0.0.1, port IP_SQL_PORT or 14330, started by its start.sh when
''' nothing listens) with the IPAdmin database of 009's IPAdmin.sql, made when missing: the code under test names
''' "USE IPAdmin" itself. Each test works on an account of its own. IPCoreLib's IP_SQLSERVER setting points the
''' services' connection strings at the stand-in.
''' </summary>
Public Class AdminServer

    Public Sub New()
        SqlServerStandIn.EnsureRunning()
        Environment.SetEnvironmentVariable("IP_SQLSERVER", SqlServerStandIn.Server)
        Using c As New SqlConnection(SqlServerStandIn.Server & "Initial Catalog=master;")
            c.Open()
            Using cmd As New SqlCommand("SELECT COUNT(1) FROM sys.databases WHERE name = 'IPAdmin'", c)
                If CInt(cmd.ExecuteScalar()) > 0 Then Return
            End Using
            Dim script = File.ReadAllText(Path.Combine(SqlServerStandIn.RepositoryRoot(), "009_IPServices", "src", "Scripts", "IPAdmin.sql"))
            For Each batch In System.Text.RegularExpressions.Regex.Split(script, "^\s*GO\s*$", System.Text.RegularExpressions.RegexOptions.Multiline Or System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                If batch.Trim().Length > 0 Then Execute(c, batch)
            Next
        End Using
    End Sub

    Public Sub Execute(sql As String, ParamArray parameters As SqlParameter())
        Using c As New SqlConnection(SqlServerStandIn.Server & "Initial Catalog=IPAdmin;")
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
End Class
