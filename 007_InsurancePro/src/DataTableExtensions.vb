Imports System.Runtime.CompilerServices
''' <summary>
''' Bulk-update helpers for DataTable. Each overload counts only the rows whose value actually
''' changed.
''' </summary>
Module DataTableExtensions

    ''' <summary>
    ''' Update values of all rows having Filter condition in Datatable aDataTable
    ''' Return number of rows which are modified
    ''' </summary>
    ''' <param name="aDataTable">Datatable containing rows to be updated</param>
    ''' <param name="columnIndex">Index/Position of field to be updated</param>
    ''' <param name="value">New value of columnIndex field</param>
    ''' <param name="filter">Condition to select rows to be updated</param>
    ''' <returns>Number of rows modified</returns>
    <Extension()>
    Function Update(aDataTable As DataTable, columnIndex As Integer, value As [Object],
                     Optional filter As String = "") As Integer
        Dim nUpdateRows As Integer = 0
        ' An empty filter selects every row. Otherwise the filter uses DataColumn expression
        ' syntax.
        Dim rowsAffected As DataRow() = aDataTable.[Select](filter)
        For i As Integer = 0 To rowsAffected.Length - 1
            ' Unchanged rows are not written, so their RowState stays as it was. The check uses
            ' Object.Equals on the stored value. A value of another type, such as a Long against
            ' an Integer column, never matches, so it is always written and counted.
            If Not rowsAffected(i)(columnIndex).Equals(value) Then
                rowsAffected(i)(columnIndex) = value
                nUpdateRows += 1
            End If
        Next
        Return nUpdateRows
    End Function

    ''' <summary>
    ''' Updates one column of all rows having Filter condition in Datatable aDataTable
    ''' Return number of rows which are modified
    ''' </summary>
    ''' <param name="aDataTable">Datatable containing rows to be updated</param>
    ''' <param name="columnName">Field name of field to be updated</param>
    ''' <param name="value">New value columnName field</param>
    ''' <param name="filter">Condition to select rows to be updated</param>
    ''' <returns>Number of rows modified</returns>
    <Extension()>
    Function Update(aDataTable As DataTable, columnName As String, value As [Object],
                     Optional filter As String = "") As Integer
        ' An unknown column name gives index -1, which the row indexer rejects.
        Return Update(aDataTable, aDataTable.Columns.IndexOf(columnName), value, filter)
    End Function

    ''' <summary>
    ''' Update all rows having Filter condition in Datatable aDataTable
    ''' Return number of rows which are modified
    ''' </summary>
    ''' <param name="aDataTable">Datatable containing rows to be updated</param>
    ''' <param name="columnIndexAndValue">Dictionary containing column index and new value</param>
    ''' <param name="filter">Condition to select rows to be updated</param>
    ''' <returns>Number of rows modified</returns>
    <Extension()>
    Function Update(aDataTable As DataTable, columnIndexAndValue As Dictionary(Of Integer, [Object]),
                     Optional filter As String = "") As Integer
        Dim nUpdateRows As Integer = 0
        Dim bRowUpdated As Boolean
        Dim rowsAffected As DataRow() = aDataTable.[Select](filter)
        For i As Integer = 0 To rowsAffected.Length - 1
            bRowUpdated = False
            For Each col As KeyValuePair(Of Integer, Object) In columnIndexAndValue
                If Not rowsAffected(i)(col.Key).Equals(col.Value) Then
                    rowsAffected(i)(col.Key) = col.Value
                    bRowUpdated = True
                End If
            Next
            ' A row counts once however many of its columns changed. For example, 3 rows with 2
            ' changed columns each return 3.
            If bRowUpdated Then
                nUpdateRows += 1
            End If
        Next
        Return nUpdateRows
    End Function

    ''' <summary>
    ''' Update all rows having Filter condition in Datatable aDataTable
    ''' Return number of rows which are modified
    ''' </summary>
    ''' <param name="aDataTable">Datatable containing rows to be updated</param>
    ''' <param name="columnNameAndValue">Dictionary containing column name and new value</param>
    ''' <param name="filter">Condition to select rows to be updated</param>
    ''' <returns>Number of rows modified</returns>
    <Extension()>
    Function Update(aDataTable As DataTable, columnNameAndValue As Dictionary(Of String, [Object]),
                     Optional filter As String = "") As Integer
        Dim columnIndexAndValue As New Dictionary(Of Integer, [Object])()
        For i As Integer = 0 To columnNameAndValue.Count - 1
            ' Two names that resolve to the same index make Add throw for a duplicate key. Column
            ' name lookup ignores case where the name is unique.
            columnIndexAndValue.Add(aDataTable.Columns.IndexOf(columnNameAndValue.Keys(i)), columnNameAndValue.Values(i))
        Next
        Return Update(aDataTable, columnIndexAndValue, filter)
    End Function

End Module
