Imports System.Data.SqlClient

''' <summary>
''' What the plain list forms (bank accounts, contacts, custom fields, reminders, ...) share: a
''' query read into a DataTable, one statement, and the edits of a grid written back to its table
''' with parameters.
''' </summary>
Friend Module FormData

    ''' <summary>
    ''' Runs the query against the agency database; the columns come back editable so a grid can
    ''' change them (the key stays read-only where SaveTable is told its name).
    ''' </summary>
    Friend Function LoadTable(ByVal sql As String, ByVal ParamArray params() As SqlParameter) As DataTable
        Dim dt As New DataTable
        Using reader As SqlDataReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, sql, params)
            dt.Load(reader)
        End Using
        For Each col As DataColumn In dt.Columns
            col.ReadOnly = False
            col.AllowDBNull = True
            col.AutoIncrement = False
        Next
        Return dt
    End Function

    ''' <summary>
    ''' Binds data to a grid. Mono's grid sizes its columns to their cells while the binding adds them one by
    ''' one, before the new row has a cell for each (index out of range): the sizing waits for all the columns.
    ''' </summary>
    Friend Sub Bind(ByVal grid As DataGridView, ByVal data As Object)
        Dim mode As DataGridViewAutoSizeColumnsMode = grid.AutoSizeColumnsMode
        grid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
        grid.DataSource = data
        grid.AutoSizeColumnsMode = mode
    End Sub

    Friend Function Exec(ByVal sql As String, ByVal ParamArray params() As SqlParameter) As Integer
        Return SqlHelper.ExecuteNonQuery(Setup.ServerConfig.ConnectionString, CommandType.Text, sql, params)
    End Function

    Friend Function Param(ByVal name As String, ByVal value As Object) As SqlParameter
        Return New SqlParameter(name, If(value Is Nothing, DBNull.Value, value))
    End Function

    ''' <summary>
    ''' Writes the added, changed and deleted rows of dt to table: columns names the columns
    ''' written; keyColumn identifies a row (an added row gets the key the database gives it).
    ''' extraInsert adds fixed values to every insert (e.g. the owning client).
    ''' </summary>
    Friend Sub SaveTable(ByVal dt As DataTable, ByVal table As String, ByVal keyColumn As String, ByVal columns() As String, Optional ByVal extraInsert As Dictionary(Of String, Object) = Nothing)
        For Each row As DataRow In dt.Rows
            Select Case row.RowState
                Case DataRowState.Added
                    Dim names As New List(Of String)(columns)
                    Dim values As New List(Of SqlParameter)
                    For i As Integer = 0 To columns.Length - 1
                        values.Add(Param("@p" & i, row(columns(i))))
                    Next
                    If extraInsert IsNot Nothing Then
                        For Each kv As KeyValuePair(Of String, Object) In extraInsert
                            If Not names.Contains(kv.Key) Then
                                names.Add(kv.Key)
                                values.Add(Param("@p" & (names.Count - 1), kv.Value))
                            End If
                        Next
                    End If
                    Dim sql As String = "INSERT INTO " & table & " (" & String.Join(", ", names.Select(Function(n) "[" & n & "]")) & ") VALUES (" &
                        String.Join(", ", Enumerable.Range(0, names.Count).Select(Function(i) "@p" & i)) & "); SELECT SCOPE_IDENTITY()"
                    Dim newID As Object = SqlHelper.ExecuteScalar(Setup.ServerConfig.ConnectionString, CommandType.Text, sql, values.ToArray)
                    If newID IsNot Nothing AndAlso Not IsDBNull(newID) Then row(keyColumn) = CInt(newID)
                Case DataRowState.Modified
                    Dim values As New List(Of SqlParameter)
                    For i As Integer = 0 To columns.Length - 1
                        values.Add(Param("@p" & i, row(columns(i))))
                    Next
                    values.Add(Param("@key", row(keyColumn)))
                    Exec("UPDATE " & table & " SET " & String.Join(", ", Enumerable.Range(0, columns.Length).Select(Function(i) "[" & columns(i) & "] = @p" & i)) &
                         " WHERE [" & keyColumn & "] = @key", values.ToArray)
                Case DataRowState.Deleted
                    Exec("DELETE FROM " & table & " WHERE [" & keyColumn & "] = @key", Param("@key", row(keyColumn, DataRowVersion.Original)))
            End Select
        Next
        dt.AcceptChanges()
    End Sub

End Module
