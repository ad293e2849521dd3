Imports System.Data.SqlClient

''' <summary>
''' Runs a query against the agency database and fills a DataSet or DataTable with the result.
''' Each "?" in the query is one parameter; the keys of the parameter table read
''' "name\position\type" (position counted from 0), the values are the parameter values.
''' </summary>
Public Class DataHandler

    Public Sub ExecuteQry(ByVal sqlQuery As String, ByVal target As Object, ByVal params As Hashtable)
        Dim cmd As New SqlCommand()
        Dim ordered As New SortedList(Of Integer, Object)
        If params IsNot Nothing Then
            For Each key As String In params.Keys
                ordered.Add(CInt(key.Split("\"c)(1)), params(key))
            Next
        End If
        Dim parts() As String = sqlQuery.Split("?"c)
        Dim sql As New System.Text.StringBuilder(parts(0))
        For i As Integer = 1 To parts.Length - 1
            sql.Append("@p" & (i - 1)).Append(parts(i))
            cmd.Parameters.AddWithValue("@p" & (i - 1), If(ordered.ContainsKey(i - 1), If(ordered(i - 1), DBNull.Value), DBNull.Value))
        Next
        cmd.CommandText = sql.ToString()
        Using conn As New SqlConnection(Setup.ServerConfig.ConnectionString)
            cmd.Connection = conn
            Using da As New SqlDataAdapter(cmd)
                If TypeOf target Is DataSet Then
                    da.Fill(CType(target, DataSet))
                Else
                    da.Fill(CType(target, DataTable))
                End If
            End Using
        End Using
    End Sub

End Class
