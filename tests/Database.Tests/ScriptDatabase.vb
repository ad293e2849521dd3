Imports System.IO
Imports System.Text

''' <summary>
''' A database made by one of the schema scripts in 009_IPServices/src/Scripts on the SQL Server stand-in
''' (stubs/SqlServer, 127.0.0.1, port IP_SQL_PORT or 14330, started by its start.sh when nothing listens),
''' under a name of its own that is dropped at the end.
''' </summary>
Public MustInherit Class ScriptDatabase
    Implements IDisposable

    Public ReadOnly Port As Integer
    Public ReadOnly DatabaseName As String

    Protected Sub New(prefix As String)
        Port = SqlServerStandIn.Port
        DatabaseName = prefix & Guid.NewGuid().ToString("N").Substring(0, 8)
        SqlServerStandIn.EnsureRunning()
        Using c As New SqlConnection(ConnectionStringFor("master"))
            c.Open()
            Run(c, "CREATE DATABASE [" & DatabaseName & "]")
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

    Public Shared ReadOnly Property ScriptsFolder As String
        Get
            Return Path.Combine(SqlServerStandIn.RepositoryRoot(), "009_IPServices", "src", "Scripts")
        End Get
    End Property

    ''' <summary>The script's batches: the lines between lines that trim to GO, in any case.</summary>
    Protected Shared Function Batches(scriptName As String) As List(Of String)
        Dim result As New List(Of String)
        Dim sb As New StringBuilder
        For Each line In File.ReadAllLines(Path.Combine(ScriptsFolder, scriptName)).Concat({"GO"})
            If line.Trim().ToUpper() = "GO" Then
                If sb.ToString().Trim() <> String.Empty Then result.Add(sb.ToString())
                sb.Clear()
            Else
                sb.AppendLine(line)
            End If
        Next
        Return result
    End Function

    Public Sub Execute(sql As String)
        Using c As New SqlConnection(ConnectionString)
            c.Open()
            Run(c, sql)
        End Using
    End Sub

    Protected Shared Sub Run(c As SqlConnection, sql As String)
        SqlServerStandIn.Run(c, sql)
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

''' <summary>
''' An agency database made from ipdbcreate.sql as Database.FillDB (009) makes one: batch by batch, each
''' batch after "USE [database];".
''' </summary>
Public Class AgencyDatabase
    Inherits ScriptDatabase

    Public Sub New()
        MyBase.New("IP_DatabaseTests_")
        Using c As New SqlConnection(ConnectionStringFor("master"))
            c.Open()
            For Each batch In Batches("ipdbcreate.sql")
                Run(c, String.Format("USE [{0}];" & vbCrLf, DatabaseName) & batch)
            Next
        End Using
    End Sub
End Class

''' <summary>
''' An IPAdmin database made from IPAdmin.sql under a test name: the batches that create and select the
''' IPAdmin database itself are left out and the rest run inside the test database.
''' </summary>
Public Class AdminDatabase
    Inherits ScriptDatabase

    Public Sub New()
        MyBase.New("IPAdmin_DatabaseTests_")
        Using c As New SqlConnection(ConnectionString)
            c.Open()
            For Each batch In Batches("IPAdmin.sql")
                If batch.Contains("CREATE DATABASE") OrElse batch.Trim().StartsWith("USE ") Then Continue For
                Run(c, batch)
            Next
        End Using
    End Sub
End Class
