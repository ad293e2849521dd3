Imports Microsoft.VisualBasic.CompilerServices
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions

Namespace IPDataControls

    ''' <summary>
    ''' One field of the current record: its name and value. Reading the control with rs("name")
    ''' gives this object; it converts to its value wherever a string, number or date is wanted,
    ''' so rs("name") and rs("name").Value read alike. When it belongs to a RecordSetSQL, setting
    ''' Value writes into the current record.
    ''' </summary>
    Public Class FieldValues
        Implements IConvertible

        Private mValue As Object = DBNull.Value
        Private mRow As DataRow
        Public Property Name As String = String.Empty

        Public Sub New()
        End Sub

        Friend Sub New(ByVal row As DataRow, ByVal fieldName As String)
            mRow = row
            Name = fieldName
        End Sub

        Public Property Value As Object
            Get
                If mRow IsNot Nothing Then Return mRow(Name)
                Return mValue
            End Get
            Set(ByVal value As Object)
                If mRow IsNot Nothing Then
                    mRow(Name) = RecordSetSQL.ToColumnValue(value, mRow.Table.Columns(Name))
                Else
                    mValue = value
                End If
            End Set
        End Property

        Public Overrides Function ToString() As String
            Dim v As Object = Value
            If v Is Nothing OrElse IsDBNull(v) Then Return String.Empty
            Return v.ToString
        End Function

#Region " Operators (late-bound code compares and joins the field as its value) "
        Private Shared Function Unwrap(ByVal o As Object) As Object
            Dim f As FieldValues = TryCast(o, FieldValues)
            If f Is Nothing Then Return o
            ' A null field compares and joins as Nothing: "" for text, 0 for numbers.
            Dim v As Object = f.Value
            Return If(IsDBNull(v), Nothing, v)
        End Function
        Public Shared Operator =(ByVal a As FieldValues, ByVal b As Object) As Object
            Return Operators.CompareObjectEqual(Unwrap(a), Unwrap(b), False)
        End Operator
        Public Shared Operator =(ByVal a As Object, ByVal b As FieldValues) As Object
            Return Operators.CompareObjectEqual(Unwrap(a), Unwrap(b), False)
        End Operator
        Public Shared Operator =(ByVal a As FieldValues, ByVal b As FieldValues) As Object
            Return Operators.CompareObjectEqual(Unwrap(a), Unwrap(b), False)
        End Operator
        Public Shared Operator <>(ByVal a As FieldValues, ByVal b As Object) As Object
            Return Operators.CompareObjectNotEqual(Unwrap(a), Unwrap(b), False)
        End Operator
        Public Shared Operator <>(ByVal a As Object, ByVal b As FieldValues) As Object
            Return Operators.CompareObjectNotEqual(Unwrap(a), Unwrap(b), False)
        End Operator
        Public Shared Operator <>(ByVal a As FieldValues, ByVal b As FieldValues) As Object
            Return Operators.CompareObjectNotEqual(Unwrap(a), Unwrap(b), False)
        End Operator
        Public Shared Operator <(ByVal a As FieldValues, ByVal b As Object) As Object
            Return Operators.CompareObjectLess(Unwrap(a), Unwrap(b), False)
        End Operator
        Public Shared Operator <(ByVal a As Object, ByVal b As FieldValues) As Object
            Return Operators.CompareObjectLess(Unwrap(a), Unwrap(b), False)
        End Operator
        Public Shared Operator <(ByVal a As FieldValues, ByVal b As FieldValues) As Object
            Return Operators.CompareObjectLess(Unwrap(a), Unwrap(b), False)
        End Operator
        Public Shared Operator >(ByVal a As FieldValues, ByVal b As Object) As Object
            Return Operators.CompareObjectGreater(Unwrap(a), Unwrap(b), False)
        End Operator
        Public Shared Operator >(ByVal a As Object, ByVal b As FieldValues) As Object
            Return Operators.CompareObjectGreater(Unwrap(a), Unwrap(b), False)
        End Operator
        Public Shared Operator >(ByVal a As FieldValues, ByVal b As FieldValues) As Object
            Return Operators.CompareObjectGreater(Unwrap(a), Unwrap(b), False)
        End Operator
        Public Shared Operator <=(ByVal a As FieldValues, ByVal b As Object) As Object
            Return Operators.CompareObjectLessEqual(Unwrap(a), Unwrap(b), False)
        End Operator
        Public Shared Operator <=(ByVal a As Object, ByVal b As FieldValues) As Object
            Return Operators.CompareObjectLessEqual(Unwrap(a), Unwrap(b), False)
        End Operator
        Public Shared Operator <=(ByVal a As FieldValues, ByVal b As FieldValues) As Object
            Return Operators.CompareObjectLessEqual(Unwrap(a), Unwrap(b), False)
        End Operator
        Public Shared Operator >=(ByVal a As FieldValues, ByVal b As Object) As Object
            Return Operators.CompareObjectGreaterEqual(Unwrap(a), Unwrap(b), False)
        End Operator
        Public Shared Operator >=(ByVal a As Object, ByVal b As FieldValues) As Object
            Return Operators.CompareObjectGreaterEqual(Unwrap(a), Unwrap(b), False)
        End Operator
        Public Shared Operator >=(ByVal a As FieldValues, ByVal b As FieldValues) As Object
            Return Operators.CompareObjectGreaterEqual(Unwrap(a), Unwrap(b), False)
        End Operator
        Public Shared Operator &(ByVal a As FieldValues, ByVal b As Object) As Object
            Return Operators.ConcatenateObject(Unwrap(a), Unwrap(b))
        End Operator
        Public Shared Operator &(ByVal a As Object, ByVal b As FieldValues) As Object
            Return Operators.ConcatenateObject(Unwrap(a), Unwrap(b))
        End Operator
        Public Shared Operator &(ByVal a As FieldValues, ByVal b As FieldValues) As Object
            Return Operators.ConcatenateObject(Unwrap(a), Unwrap(b))
        End Operator
        Public Shared Operator +(ByVal a As FieldValues, ByVal b As Object) As Object
            Return Operators.AddObject(Unwrap(a), Unwrap(b))
        End Operator
        Public Shared Operator +(ByVal a As Object, ByVal b As FieldValues) As Object
            Return Operators.AddObject(Unwrap(a), Unwrap(b))
        End Operator
        Public Shared Operator +(ByVal a As FieldValues, ByVal b As FieldValues) As Object
            Return Operators.AddObject(Unwrap(a), Unwrap(b))
        End Operator
        Public Shared Operator -(ByVal a As FieldValues, ByVal b As Object) As Object
            Return Operators.SubtractObject(Unwrap(a), Unwrap(b))
        End Operator
        Public Shared Operator -(ByVal a As Object, ByVal b As FieldValues) As Object
            Return Operators.SubtractObject(Unwrap(a), Unwrap(b))
        End Operator
        Public Shared Operator -(ByVal a As FieldValues, ByVal b As FieldValues) As Object
            Return Operators.SubtractObject(Unwrap(a), Unwrap(b))
        End Operator
        Public Shared Operator *(ByVal a As FieldValues, ByVal b As Object) As Object
            Return Operators.MultiplyObject(Unwrap(a), Unwrap(b))
        End Operator
        Public Shared Operator *(ByVal a As Object, ByVal b As FieldValues) As Object
            Return Operators.MultiplyObject(Unwrap(a), Unwrap(b))
        End Operator
        Public Shared Operator *(ByVal a As FieldValues, ByVal b As FieldValues) As Object
            Return Operators.MultiplyObject(Unwrap(a), Unwrap(b))
        End Operator
        Public Shared Operator /(ByVal a As FieldValues, ByVal b As Object) As Object
            Return Operators.DivideObject(Unwrap(a), Unwrap(b))
        End Operator
        Public Shared Operator /(ByVal a As Object, ByVal b As FieldValues) As Object
            Return Operators.DivideObject(Unwrap(a), Unwrap(b))
        End Operator
        Public Shared Operator /(ByVal a As FieldValues, ByVal b As FieldValues) As Object
            Return Operators.DivideObject(Unwrap(a), Unwrap(b))
        End Operator
#End Region

        #Region " IConvertible (lets the field stand for its value) "
        Private Function Conv() As IConvertible
            Dim v As Object = Value
            If v Is Nothing OrElse IsDBNull(v) Then Return String.Empty
            Return CType(v, IConvertible)
        End Function
        Public Function GetTypeCode() As TypeCode Implements IConvertible.GetTypeCode
            Dim v As Object = Value
            If v Is Nothing OrElse IsDBNull(v) Then Return TypeCode.String
            Return Type.GetTypeCode(v.GetType)
        End Function
        Public Function ToBoolean(p As IFormatProvider) As Boolean Implements IConvertible.ToBoolean
            Return Conv().ToBoolean(p)
        End Function
        Public Function ToByte(p As IFormatProvider) As Byte Implements IConvertible.ToByte
            Return Conv().ToByte(p)
        End Function
        Public Function ToChar(p As IFormatProvider) As Char Implements IConvertible.ToChar
            Return Conv().ToChar(p)
        End Function
        Public Function ToDateTime(p As IFormatProvider) As Date Implements IConvertible.ToDateTime
            Return Conv().ToDateTime(p)
        End Function
        Public Function ToDecimal(p As IFormatProvider) As Decimal Implements IConvertible.ToDecimal
            Return Conv().ToDecimal(p)
        End Function
        Public Function ToDouble(p As IFormatProvider) As Double Implements IConvertible.ToDouble
            Return Conv().ToDouble(p)
        End Function
        Public Function ToInt16(p As IFormatProvider) As Short Implements IConvertible.ToInt16
            Return Conv().ToInt16(p)
        End Function
        Public Function ToInt32(p As IFormatProvider) As Integer Implements IConvertible.ToInt32
            Return Conv().ToInt32(p)
        End Function
        Public Function ToInt64(p As IFormatProvider) As Long Implements IConvertible.ToInt64
            Return Conv().ToInt64(p)
        End Function
        Public Function ToSByte(p As IFormatProvider) As SByte Implements IConvertible.ToSByte
            Return Conv().ToSByte(p)
        End Function
        Public Function ToSingle(p As IFormatProvider) As Single Implements IConvertible.ToSingle
            Return Conv().ToSingle(p)
        End Function
        Public Overloads Function ToString(p As IFormatProvider) As String Implements IConvertible.ToString
            Return Conv().ToString(p)
        End Function
        Public Function ToType(conversionType As Type, p As IFormatProvider) As Object Implements IConvertible.ToType
            Return Conv().ToType(conversionType, p)
        End Function
        Public Function ToUInt16(p As IFormatProvider) As UShort Implements IConvertible.ToUInt16
            Return Conv().ToUInt16(p)
        End Function
        Public Function ToUInt32(p As IFormatProvider) As UInteger Implements IConvertible.ToUInt32
            Return Conv().ToUInt32(p)
        End Function
        Public Function ToUInt64(p As IFormatProvider) As ULong Implements IConvertible.ToUInt64
            Return Conv().ToUInt64(p)
        End Function
#End Region
    End Class

    ''' <summary>
    ''' Replacement for the ADODB recordset over SQL Server: the rows of RecordSource are read
    ''' into memory, walked with EOF/MoveNext, read and written through rs("field") or
    ''' rs.Fields("field").Value, and AddNew/Update write the current record back to the table
    ''' named in the query's FROM clause.
    ''' </summary>
    Public Class RecordSetSQL
        Private mTable As DataTable
        Private mPosition As Integer = -1
        Private mConnectionString As String = String.Empty
        Private mSource As String = String.Empty

        Public Property NeedRecordCount As Boolean = True

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Runs the query at once and stands on the first row.
        ''' </summary>
        Public Sub New(ByVal connectionString As String, ByVal source As String)
            Open(source, connectionString)
        End Sub

        Public Sub Open(ByVal source As String, ByVal connectionString As String)
            mConnectionString = connectionString
            mSource = source
            Dim dt As New DataTable
            Using cnn As New SqlConnection(connectionString)
                Using cmd As New SqlCommand(source, cnn)
                    cmd.CommandTimeout = 0
                    Using da As New SqlDataAdapter(cmd)
                        da.Fill(dt)
                    End Using
                End Using
            End Using
            dt.AcceptChanges()
            mTable = dt
            mPosition = If(dt.Rows.Count > 0, 0, -1)
        End Sub

        Public ReadOnly Property Table As DataTable
            Get
                Return mTable
            End Get
        End Property

        Private ReadOnly Property CurrentRow As DataRow
            Get
                If mTable Is Nothing OrElse mPosition < 0 OrElse mPosition >= mTable.Rows.Count Then
                    Throw New InvalidOperationException("Either BOF or EOF is True, or the current record has been deleted.")
                End If
                Return mTable.Rows(mPosition)
            End Get
        End Property

        Public ReadOnly Property EOF As Boolean
            Get
                Return mTable Is Nothing OrElse mPosition >= mTable.Rows.Count OrElse mTable.Rows.Count = 0
            End Get
        End Property

        Public ReadOnly Property BOF As Boolean
            Get
                Return mTable Is Nothing OrElse mPosition < 0 OrElse mTable.Rows.Count = 0
            End Get
        End Property

        Public ReadOnly Property RecordCount As Integer
            Get
                If mTable Is Nothing Then Return 0
                Return mTable.Rows.Count
            End Get
        End Property

        Public ReadOnly Property FieldCount As Integer
            Get
                If mTable Is Nothing Then Return 0
                Return mTable.Columns.Count
            End Get
        End Property

        Public ReadOnly Property FieldNames(ByVal index As Integer) As String
            Get
                Return mTable.Columns(index).ColumnName
            End Get
        End Property

        Public Sub MoveFirst()
            mPosition = If(RecordCount > 0, 0, -1)
        End Sub

        Public Sub MoveLast()
            mPosition = RecordCount - 1
        End Sub

        Public Sub MoveNext()
            If mTable Is Nothing Then Exit Sub
            If mPosition < mTable.Rows.Count Then mPosition += 1
        End Sub

        Public Sub MovePrevious()
            If mPosition >= 0 Then mPosition -= 1
        End Sub

        Public ReadOnly Property Fields(ByVal fieldName As String) As FieldValues
            Get
                Return New FieldValues(CurrentRow, mTable.Columns(fieldName).ColumnName)
            End Get
        End Property

        Public ReadOnly Property Fields(ByVal index As Integer) As FieldValues
            Get
                Return New FieldValues(CurrentRow, mTable.Columns(index).ColumnName)
            End Get
        End Property

        ''' <summary>
        ''' rs("field") reads the field; rs("field") = value writes it into the current record.
        ''' </summary>
        Default Public Property Item(ByVal fieldName As String) As Object
            Get
                If mTable.Columns(fieldName) Is Nothing Then Throw New IndexOutOfRangeException("Item cannot be found in the collection corresponding to the requested name or ordinal: " & fieldName)
                Return Fields(fieldName)
            End Get
            Set(ByVal value As Object)
                Fields(fieldName).Value = value
            End Set
        End Property

        Default Public Property Item(ByVal index As Integer) As Object
            Get
                Return Fields(index)
            End Get
            Set(ByVal value As Object)
                Fields(index).Value = value
            End Set
        End Property

        ''' <summary>
        ''' Appends an empty record and makes it the current one; Update writes it to the table.
        ''' </summary>
        Public Sub AddNew()
            If mTable Is Nothing Then Throw New InvalidOperationException("The recordset is not open.")
            Dim r As DataRow = mTable.NewRow
            mTable.Rows.Add(r)
            mPosition = mTable.Rows.Count - 1
        End Sub

        ''' <summary>
        ''' Writes the current record back: an added record is inserted (only the fields that were
        ''' set) and gets its identity value; a changed one is updated by its key. Values go as
        ''' parameters. Returns the record's key (the new identity after an insert), 0 without one.
        ''' </summary>
        Public Function Update() As Integer
            If mTable Is Nothing OrElse mPosition < 0 OrElse mPosition >= mTable.Rows.Count Then Return 0
            Dim row As DataRow = mTable.Rows(mPosition)
            Dim tableName As String = GetTableName(mSource)
            If String.IsNullOrEmpty(tableName) Then Throw New InvalidOperationException("The table to update cannot be found in: " & mSource)
            Dim keyCol As DataColumn = GetKeyColumn(tableName)
            If row.RowState = DataRowState.Unchanged Then Return KeyValue(row, keyCol)

            Using cnn As New SqlConnection(mConnectionString)
                cnn.Open()
                Using cmd As SqlCommand = cnn.CreateCommand
                    Dim i As Integer = 0
                    If row.RowState = DataRowState.Added Then
                        Dim cols As New List(Of String), vals As New List(Of String)
                        For Each c As DataColumn In mTable.Columns
                            If IsDBNull(row(c)) Then Continue For
                            cols.Add("[" & c.ColumnName & "]")
                            vals.Add("@p" & i)
                            cmd.Parameters.AddWithValue("@p" & i, row(c))
                            i += 1
                        Next
                        cmd.CommandText = String.Format("INSERT INTO {0} ({1}) VALUES ({2}); SELECT CAST(SCOPE_IDENTITY() AS int);", tableName, String.Join(",", cols), String.Join(",", vals))
                        Dim newId As Object = cmd.ExecuteScalar()
                        If keyCol IsNot Nothing AndAlso IsDBNull(row(keyCol)) AndAlso newId IsNot Nothing AndAlso Not IsDBNull(newId) Then
                            row(keyCol) = ToColumnValue(newId, keyCol)
                        End If
                    Else
                        If keyCol Is Nothing Then Throw New InvalidOperationException("The record has no key to update by.")
                        Dim sets As New List(Of String)
                        For Each c As DataColumn In mTable.Columns
                            If c Is keyCol Then Continue For
                            If Object.Equals(row(c, DataRowVersion.Original), row(c, DataRowVersion.Current)) Then Continue For
                            sets.Add("[" & c.ColumnName & "]=@p" & i)
                            cmd.Parameters.AddWithValue("@p" & i, row(c))
                            i += 1
                        Next
                        If sets.Count > 0 Then
                            cmd.Parameters.AddWithValue("@key", row(keyCol, DataRowVersion.Original))
                            cmd.CommandText = String.Format("UPDATE {0} SET {1} WHERE [{2}]=@key", tableName, String.Join(",", sets), keyCol.ColumnName)
                            cmd.ExecuteNonQuery()
                        End If
                    End If
                End Using
            End Using
            row.AcceptChanges()
            Return KeyValue(row, keyCol)
        End Function

        ''' <summary>
        ''' The record's key (the new identity after an insert), 0 when it has none.
        ''' </summary>
        Private Function KeyValue(ByVal row As DataRow, ByVal keyCol As DataColumn) As Integer
            If keyCol Is Nothing OrElse IsDBNull(row(keyCol)) Then Return 0
            Return CInt(row(keyCol))
        End Function

        ''' <summary>
        ''' Drops any change to the current record that Update has not written.
        ''' </summary>
        Public Sub CancelUpdate()
            If mTable Is Nothing OrElse mPosition < 0 OrElse mPosition >= mTable.Rows.Count Then Exit Sub
            Dim row As DataRow = mTable.Rows(mPosition)
            If row.RowState = DataRowState.Added Then
                mTable.Rows.Remove(row)
                If mPosition >= mTable.Rows.Count Then mPosition = mTable.Rows.Count - 1
            Else
                row.RejectChanges()
            End If
        End Sub

        Public Sub Close()
            mTable = Nothing
            mPosition = -1
        End Sub

        ''' <summary>
        ''' The key is the column named after the table with "ID" (clientInfo -> clientID,
        ''' agentInfo -> agentID), else "ID", else the first column.
        ''' </summary>
        Private Function GetKeyColumn(ByVal tableName As String) As DataColumn
            If mTable.Columns.Count = 0 Then Return Nothing
            Dim bare As String = tableName.Split("."c).Last.Trim("["c, "]"c)
            Dim stem As String = Regex.Replace(bare, "(Info|s)$", String.Empty, RegexOptions.IgnoreCase)
            For Each candidate As String In New String() {bare & "ID", stem & "ID", "ID", "recordID"}
                If mTable.Columns.Contains(candidate) Then Return mTable.Columns(candidate)
            Next
            Return mTable.Columns(0)
        End Function

        Friend Shared Function GetTableName(ByVal sql As String) As String
            Dim m As Match = Regex.Match(sql, "\bFROM\s+((?:\[[^\]]+\]|[\w#]+)(?:\.(?:\[[^\]]+\]|[\w#]+))*)", RegexOptions.IgnoreCase)
            If Not m.Success Then Return String.Empty
            Return m.Groups(1).Value
        End Function

        Friend Shared Function ToColumnValue(ByVal value As Object, ByVal col As DataColumn) As Object
            If value Is Nothing Then Return DBNull.Value
            If TypeOf value Is FieldValues Then value = CType(value, FieldValues).Value
            If IsDBNull(value) Then Return DBNull.Value
            If col Is Nothing OrElse col.DataType Is GetType(Object) OrElse col.DataType Is value.GetType Then Return value
            If TypeOf value Is String AndAlso CStr(value) = String.Empty AndAlso col.DataType IsNot GetType(String) Then Return DBNull.Value
            If col.DataType Is GetType(Boolean) Then Return CBool(value)
            Return Convert.ChangeType(value, col.DataType, Globalization.CultureInfo.CurrentCulture)
        End Function
    End Class

    ''' <summary>
    ''' Replacement for the VB6 ADO data control: set ConnectionString and RecordSource, call
    ''' Refresh2 (or Refresh), then read and write RecordSet. Close drops the rows.
    ''' </summary>
    Public Class IPDataSet
        Implements IDisposable

        Public Property ConnectionString As String = String.Empty

        Private mRecordSource As String = String.Empty
        ''' <summary>
        ''' A bare table name becomes "SELECT * FROM name".
        ''' </summary>
        Public Property RecordSource As String
            Get
                Return mRecordSource
            End Get
            Set(ByVal value As String)
                If Not String.IsNullOrEmpty(value) AndAlso Not Regex.IsMatch(value.TrimStart, "^(SELECT|EXEC|WITH|USE|SET|DECLARE)\b", RegexOptions.IgnoreCase) AndAlso Not value.Trim.Contains(" ") Then
                    value = "SELECT * FROM " & value & " "
                End If
                mRecordSource = value
            End Set
        End Property

        Private mRecordSet As New RecordSetSQL
        Public ReadOnly Property RecordSet As RecordSetSQL
            Get
                Return mRecordSet
            End Get
        End Property

        ''' <summary>
        ''' Runs RecordSource against ConnectionString and stands on the first row.
        ''' </summary>
        Public Sub Refresh2()
            If String.IsNullOrEmpty(ConnectionString) Then Throw New InvalidOperationException("The connection string has not been set.")
            If String.IsNullOrEmpty(mRecordSource) Then Throw New InvalidOperationException("The record source has not been set.")
            Dim rs As New RecordSetSQL
            rs.NeedRecordCount = mRecordSet.NeedRecordCount
            rs.Open(mRecordSource, ConnectionString)
            mRecordSet = rs
        End Sub

        Public Sub Refresh()
            Refresh2()
        End Sub

        Public Sub Close()
            mRecordSet.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

    ''' <summary>
    ''' The data control of the custom report screens; it behaves as IPDataSet.
    ''' </summary>
    Public Class MyDataReaderSQL
        Inherits IPDataSet
    End Class

    ''' <summary>
    ''' DataReaderRecordSetSQL is DataReaderRecordSetAccess over SQL Server: it reads records
    ''' forward only through a SqlDataReader. The first row is ready after Refresh; Close shuts
    ''' the connection.
    ''' </summary>
    Public Class DataReaderRecordSetSQL
        Private mConnectionString As String = String.Empty
        Private mRecordSource As String = String.Empty
        Private cnn As SqlConnection
        Private cmd As SqlCommand
        Private rdr As SqlDataReader
        Private mEOF As Boolean = True
        Private mBOF As Boolean = True

        Public Property ConnectionString() As String
            Get
                Return mConnectionString
            End Get
            Set(ByVal value As String)
                mConnectionString = value
            End Set
        End Property

        Public Property RecordSource() As String
            Get
                Return mRecordSource
            End Get
            Set(ByVal value As String)
                If Not String.IsNullOrEmpty(value) AndAlso Not value.ToUpper.StartsWith("SELECT") Then value = "SELECT * FROM " & value & " "
                mRecordSource = value
            End Set
        End Property

        Default Public ReadOnly Property Fields(ByVal FieldName As String) As FieldValues
            Get
                Dim fldVal As New FieldValues
                fldVal.Value = rdr(FieldName)
                fldVal.Name = FieldName
                Return fldVal
            End Get
        End Property

        Default Public ReadOnly Property Fields(ByVal FieldIndex As Integer) As FieldValues
            Get
                Dim fldVal As New FieldValues
                fldVal.Value = rdr(FieldIndex)
                fldVal.Name = rdr.GetName(FieldIndex)
                Return fldVal
            End Get
        End Property

        Public ReadOnly Property FieldCount() As Integer
            Get
                Return rdr.FieldCount
            End Get
        End Property

        Public ReadOnly Property EOF() As Boolean
            Get
                Return mEOF
            End Get
        End Property

        Public ReadOnly Property BOF() As Boolean
            Get
                Return mBOF
            End Get
        End Property

        Public Sub Refresh()
            If String.IsNullOrEmpty(mConnectionString) OrElse String.IsNullOrEmpty(mRecordSource) Then Exit Sub
            If rdr IsNot Nothing AndAlso Not rdr.IsClosed Then rdr.Close()
            If cnn Is Nothing Then cnn = New SqlConnection(mConnectionString)
            If cnn.State <> ConnectionState.Open Then cnn.Open()
            cmd = cnn.CreateCommand
            cmd.CommandText = mRecordSource
            rdr = cmd.ExecuteReader
            mBOF = True
            mEOF = Not rdr.Read()
        End Sub

        Public Sub MoveNext()
            mBOF = False
            mEOF = Not rdr.Read
        End Sub

        Public Sub Close()
            Try
                If rdr IsNot Nothing AndAlso Not rdr.IsClosed Then rdr.Close()
                If cnn IsNot Nothing Then
                    If cnn.State <> ConnectionState.Closed Then cnn.Close()
                    cnn.Dispose()
                    cnn = Nothing
                End If
            Catch ex As Exception
                Logging.Log(ex.ToString)
            End Try
        End Sub
    End Class

End Namespace
