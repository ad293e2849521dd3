' Wraps an OleDb connection, command and forward-only reader to give recordset-style access to
' query results. Callers set ConnectionString and RecordSource, then call Refresh, which runs the
' query and moves onto the first row. Fields, FieldCount and MoveNext all use the reader Refresh
' creates, so Refresh must run first.
Imports System.Data.OleDb
Namespace IPDataControls
''' <summary>
''' DataReaderRecordSetAccess is a replacement for the ADODB recordset data control.
''' It reads records forward only through an OleDbDataReader.  A simple usage would be
'''
''' Dim drr As New DataReaderRecordSetAccess
''' drr.ConnectionString = connectionString
''' drr.RecordSource = sql
''' drr.Refresh
''' txtDescription.Text = CStr(drr!Description.Value)
'''
''' ' Close when you are done to ensure the connection is shut down.
''' drr.Close
''' </summary>

Public Class DataReaderRecordSetAccess
    Private mConnectionString As String = String.Empty
    Public Property ConnectionString() As String
        Get
            Return mConnectionString
        End Get
        Set(ByVal value As String)
            mConnectionString = value
        End Set
    End Property
    Private mRecordSource As String = String.Empty
    Private cnn As OleDbConnection
    Private cmd As OleDbCommand
    Private rdr As OleDbDataReader
    Private mEOF As Boolean
    Private mBOF As Boolean
    Public Property RecordSource() As String
        Get
            Return mRecordSource
        End Get
        Set(ByVal value As String)
            ' A bare table name becomes a query, so Customers turns into SELECT * FROM Customers.
            ' The prefix check ignores case, and null or empty values are stored unchanged.
            If Not String.IsNullOrEmpty(value) AndAlso Not value.ToUpper.StartsWith("SELECT") Then value = "SELECT * FROM " & value & " "
            mRecordSource = value
        End Set
    End Property

    Default Public ReadOnly Property Fields(ByVal FieldName As String) As FieldValues
        Get
            Dim fldVal As New FieldValues
            ' Only Value is set here. The name is filled in only by the index overload below.
            fldVal.Value = rdr(FieldName)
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
        ' Nothing happens unless both values are set. Otherwise the existing connection is reused,
        ' and the command and reader are replaced.
        If String.IsNullOrEmpty(mConnectionString) OrElse _
        String.IsNullOrEmpty(mRecordSource) Then
            Exit Sub
        End If
        If cnn Is Nothing Then cnn = New OleDbConnection(mConnectionString)
        If cnn.State <> ConnectionState.Open Then cnn.Open()
        cmd = cnn.CreateCommand
        cmd.CommandText = mRecordSource
        rdr = cmd.ExecuteReader
        ' EOF starts True for an empty result. The reader advances only when a row exists, so
        ' fields can be read straight after Refresh.
        mEOF = Not rdr.HasRows
        mBOF = True
        If rdr.HasRows Then
            rdr.Read()
        End If
    End Sub
    Public Sub MoveNext()
        ' Read returns False past the last row, which sets EOF. BOF is left unchanged.
        mEOF = Not rdr.Read
    End Sub
    Public Sub Close()
        If Not cnn Is Nothing Then
            Try
                ' The connection is closed only while Open, Executing, Connecting or Fetching. It
                ' is always disposed, and errors are logged instead of raised.
                If Not (cnn.State <> ConnectionState.Open AndAlso cnn.State <> ConnectionState.Executing AndAlso Not cnn.State = ConnectionState.Connecting) _
                    OrElse cnn.State = ConnectionState.Fetching Then
                    cnn.Close()
                End If
                cnn.Dispose()
            Catch ex As Exception
                Logging.Log(ex.ToString)
            End Try
        End If
    End Sub
End Class
End Namespace
