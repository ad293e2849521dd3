' Provides SQL Server access through ADO.NET in two styles. The first style is a set of stateless
' shared Execute* calls. Each takes a connection string, opens a fresh connection per attempt, and
' retries up to MaxTries times when SqlExceptionIsRetryable sees a transient network or timeout
' failure. The second style is a set of context calls that reuse one open connection and command
' held by a SqlHelperContext, so several statements can share a transaction. A context is obtained
' from CreateContext, used with the transaction and Execute* overloads, and released with
' DestroyContext, and ValidateContext guards every one of these calls. Both styles pass the
' caller's string through BuildConnectionString, which adds the shared application name and
' connection timeout.
Imports System.Data.SqlClient
Imports System.Text
Imports System.Threading

Public Class SqlHelper


    ''' <summary>
    ''' Named values for SqlException.Number; SqlExceptionIsRetryable compares against Timeout to
    ''' decide whether a failure deserves another attempt.
    ''' </summary>
    Public Enum ErrorNumbers As Integer
        ZeroBytes = -3
        Timeout = -2
        Unknown = -1
        InsufficientMemory = 1
        AccessDenied = 2
        ConnectionBusy = 3
        ConnectionBroken = 4
        ConnectionLimit = 5
        ServerNotFound = 6
        NetworkNotFound = 7
        InsufficientResources = 8
        NetworkBusy = 9
        NetworkAccessDenied = 10
        GeneralError = 11
        IncorrectMode = 12
        NameNotFound = 13
        InvalidConnection = 14
        ReadWriteError = 15
        TooManyHandles = 16
        ServerError = 17
        SSLError = 18
        EncryptionError = 19
        EncryptionNotSupported = 20
        UniqueKeyConstraintViolation = 2627
    End Enum

    Private Const STR_ArgConnStringMustBeValid As String = "Argument ConnString must be a valid a SQL Server connection string."
    Private Const STR_ArgCommandTextNotOptional As String = "Argument CommandText is not optional and must have a value."
    Private Const STR_InvalidContext As String = "Argument is not a valid context. Call CreateContext() to obtain a valid Context object."
    Private Const STR_NoPendingTransactions As String = "The current Context has no pending transactions. Call BeginTransaction() with this Context to start a new transaction."

    ''' <summary>
    ''' Process-wide settings read through the locked properties below; the stateless Execute*
    ''' methods copy MaxTries once at entry, so changing it mid-call does not alter a retry loop
    ''' already running.
    ''' </summary>
    Private Shared _MaxTries As Integer = 15
    Private Shared _ConnectionTimeout As Integer = 30
    Private Shared _ApplicationName As String = String.Empty
    ''' <summary>
    ''' One lock is shared by all four settings, so a get and a set of any of them never interleave
    ''' across threads.
    ''' </summary>
    Private Shared _LockObj As New Object
    Private Shared _ConnectionPool As Integer = 70

    ''' <summary>
    ''' Upper bound on attempts per stateless call, counting the first one; with 15, the fifteenth
    ''' retryable failure is rethrown, and a value of 0 or 1 makes the first failure rethrow.
    ''' </summary>
    Public Shared Property MaxTries() As Integer
        Get
            SyncLock _LockObj
                Return _MaxTries
            End SyncLock
        End Get
        Set(ByVal value As Integer)
            SyncLock _LockObj
                _MaxTries = value
            End SyncLock
        End Set
    End Property

    ''' <summary>
    ''' Seconds appended as CONNECTION TIMEOUT by BuildConnectionString unless the caller's string
    ''' already sets a timeout; 0 suppresses the append entirely.
    ''' </summary>
    Public Shared Property ConnectionTimeout() As Integer
        Get
            SyncLock _LockObj
                Return _ConnectionTimeout
            End SyncLock
        End Get
        Set(ByVal value As Integer)
            SyncLock _LockObj
                _ConnectionTimeout = value
            End SyncLock
        End Set
    End Property
    ''' <summary>
    ''' Defaults to String.Empty
    ''' </summary>
    Public Shared Property ApplicationName() As String
        Get
            SyncLock _LockObj
                Return _ApplicationName
            End SyncLock
        End Get
        Set(ByVal value As String)
            SyncLock _LockObj
                _ApplicationName = value
            End SyncLock
        End Set
    End Property
    ''' <summary>
    ''' Defaults to 70.
    ''' </summary>
    Public Shared Property ConnectionPool() As Integer
        Get
            SyncLock _LockObj
                Return _ConnectionPool
            End SyncLock
        End Get
        Set(ByVal value As Integer)
            SyncLock _LockObj
                _ConnectionPool = value
            End SyncLock
        End Set
    End Property

    ''' <summary>
    ''' Returns a reader opened with CloseConnection, so the caller owns it and closing the reader
    ''' also closes the connection; nothing is closed here on success. Only SqlException is caught,
    ''' so any other error propagates on the first attempt.
    ''' </summary>
    Public Shared Function ExecuteReader(ByVal ConnString As String, ByVal eType As System.Data.CommandType, ByVal CommandText As String, ByVal ParamArray Parameters() As SqlParameter) As SqlDataReader
        ValidateArgs(ConnString, CommandText)

        Dim _Connection As SqlConnection = Nothing
        Dim _Command As SqlCommand = Nothing
        Dim _Reader As SqlDataReader = Nothing
        Dim tries As Integer = MaxTries
        ' Counts failed attempts; the loop ends either by success setting complete or by
        ' rethrowing.
        Dim trycounter As Integer = 0
        Dim complete As Boolean = False

        While Not complete
            Try
                ' Every attempt builds a new connection and command, so a retry never reuses a
                ' broken connection.
                _Connection = New SqlConnection(BuildConnectionString(ConnString))
                _Command = New SqlCommand(CommandText, _Connection)
                _Command.CommandType = eType

                If (Parameters.Length > 0) Then
                    _Command.Parameters.AddRange(Parameters)
                End If

                _Connection.Open()
                _Reader = _Command.ExecuteReader(CommandBehavior.CloseConnection)
                complete = True  'completed successfully

            Catch ex As SqlException
                If _Reader IsNot Nothing Then
                    _Reader.Close()
                End If
                _Connection.Close()
                ' A SqlParameter can belong to only one parameter collection at a time, so the
                ' failed command must release the caller's parameters before the next attempt adds
                ' them to a new command.
                _Command.Parameters.Clear()
                trycounter += 1
                ' Retry while attempts remain and the error is transient; with MaxTries 15,
                ' failures 1 to 14 loop again, while the 15th or any non-retryable error goes back
                ' to the caller.
                If trycounter < tries AndAlso SqlExceptionIsRetryable(ex) Then
                    complete = False
                Else
                    complete = True
                    Throw ex
                End If
            End Try
        End While

        Return _Reader
    End Function

    ''' <summary>
    ''' Same retry loop as the reader overload, but the connection is closed as soon as the value is
    ''' read; returns the first column of the first row as ExecuteScalar yields it.
    ''' </summary>
    Public Shared Function ExecuteScalar(ByVal ConnString As String, ByVal eType As System.Data.CommandType, ByVal CommandText As String, ByVal ParamArray Parameters() As SqlParameter) As Object
        ValidateArgs(ConnString, CommandText)
        Dim _Connection As SqlConnection = Nothing
        Dim _Command As SqlCommand = Nothing
        Dim tries As Integer = MaxTries
        Dim trycounter As Integer = 0
        Dim complete As Boolean = False
        Dim returnval As Object = Nothing

        While Not complete
            Try
                _Connection = New SqlConnection(BuildConnectionString(ConnString))
                _Command = New SqlCommand(CommandText, _Connection)
                _Command.CommandType = eType

                If (Parameters.Length > 0) Then
                    _Command.Parameters.AddRange(Parameters)
                End If

                _Connection.Open()
                returnval = _Command.ExecuteScalar()
                _Connection.Close()
                complete = True  'completed successfully

            Catch ex As SqlException
                _Connection.Close()
                _Command.Parameters.Clear()
                trycounter += 1
                ' The empty Then branch leaves complete False, so the While loop starts another
                ' attempt.
                If trycounter < tries AndAlso SqlExceptionIsRetryable(ex) Then
                Else
                    complete = True
                    Throw ex
                End If
            End Try
        End While
        Return returnval

    End Function

    ''' <summary>
    ''' Same retry loop as ExecuteScalar; returns the count reported by ExecuteNonQuery, which is -1
    ''' for statements other than INSERT, UPDATE and DELETE.
    ''' </summary>
    Public Shared Function ExecuteNonQuery(ByVal ConnString As String, ByVal eType As System.Data.CommandType, ByVal CommandText As String, ByVal ParamArray Parameters() As SqlParameter) As Integer
        ValidateArgs(ConnString, CommandText)
        Dim _Connection As SqlConnection = Nothing
        Dim _Command As SqlCommand = Nothing
        Dim tries As Integer = MaxTries
        Dim trycounter As Integer = 0
        Dim complete As Boolean = False
        Dim RowsAffected As Integer = 0

        While Not complete
            Try
                _Connection = New SqlConnection(BuildConnectionString(ConnString))
                _Command = New SqlCommand(CommandText, _Connection)
                _Command.CommandType = eType

                If (Parameters.Length > 0) Then
                    _Command.Parameters.AddRange(Parameters)
                End If

                _Connection.Open()
                RowsAffected = _Command.ExecuteNonQuery()
                _Connection.Close()
                complete = True  'completed successfully

            Catch ex As SqlException
                _Connection.Close()
                _Command.Parameters.Clear()
                trycounter += 1
                If trycounter < tries AndAlso SqlExceptionIsRetryable(ex) Then
                Else
                    complete = True
                    Throw ex
                End If
            End Try
        End While
        Return RowsAffected

    End Function

    ''' <summary>
    ''' Returns the context typed as Object because SqlHelperContext is Friend and cannot appear in
    ''' a public signature; callers hand this value back to the context overloads. Initialize opens
    ''' the connection with its own retry loop, and a failure there propagates without returning a
    ''' context.
    ''' </summary>
    Public Shared Function CreateContext(ByVal ConnString As String) As Object
        If (ConnString.Length = 0) Then
            Throw New ArgumentOutOfRangeException(STR_ArgConnStringMustBeValid, "ConnString")
        Else
            Dim _Context As New SqlHelperContext(ConnString)
            _Context.Initialize()
            Return _Context
        End If
    End Function

    ''' <summary>
    ''' Destroy closes and disposes the context's resources; clearing the caller's variable makes a
    ''' later call with it fail in ValidateContext with ArgumentException.
    ''' </summary>
    Public Shared Sub DestroyContext(ByRef Context As Object)
        Dim _Context As SqlHelperContext = ValidateContext(Context)
        _Context.Destroy()
        Context = Nothing  'Do this so that they, the user of this class can understand that this context is no longer valid.
    End Sub

    ''' <summary>
    ''' A context holds at most one transaction at a time. The new transaction is stored on the
    ''' shared command, so every later Execute* call with this context runs inside it until commit
    ''' or rollback.
    ''' </summary>
    Public Shared Sub BeginTransaction(ByRef Context As Object, Optional ByVal TransactionIsolationLevel As IsolationLevel = Global.System.Data.IsolationLevel.ReadCommitted)
        Dim _Context As SqlHelperContext = ValidateContext(Context)
        If (_Context.Transaction IsNot Nothing) Then
            Throw New InvalidOperationException("The current Context already has a running transaction. Call CommitTransaction() or RollbackTransaction() with this Context before calling BeginTransaction() again.")
        Else
            _Context.Transaction = _Context.Connection.BeginTransaction(TransactionIsolationLevel)
        End If
    End Sub

    ''' <summary>
    ''' Commits the transaction held on the context's command; with none begun it throws
    ''' InvalidOperationException.
    ''' </summary>
    Public Shared Sub CommitTransaction(ByRef Context As Object)
        Dim _Context As SqlHelperContext = ValidateContext(Context)
        If (_Context.Transaction Is Nothing) Then
            Throw New InvalidOperationException(STR_NoPendingTransactions)
        Else
            _Context.Transaction.Commit()
        End If
    End Sub

    ''' <summary>
    ''' With no save point name the whole transaction is rolled back; with a name, only work done
    ''' after the matching SaveTransaction call is undone and the transaction stays open.
    ''' </summary>
    Public Shared Sub RollbackTransaction(ByRef Context As Object, Optional ByVal SavePointName As String = "")
        Dim _Context As SqlHelperContext = ValidateContext(Context)
        If (_Context.Transaction Is Nothing) Then
            Throw New InvalidOperationException(STR_NoPendingTransactions)
        Else
            If (SavePointName.Length = 0) Then
                _Context.Transaction.Rollback()
            Else
                _Context.Transaction.Rollback(SavePointName)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The name is checked before the context, so an empty name raises ArgumentOutOfRangeException
    ''' even when the context is invalid; the save point becomes a target for RollbackTransaction
    ''' with the same name.
    ''' </summary>
    Public Shared Sub SaveTransaction(ByRef Context As Object, ByVal SavePointName As String)
        If (SavePointName.Length = 0) Then
            Throw New ArgumentOutOfRangeException("Argument SavePointName must have a length greater than zero (0).")
        Else
            Dim _Context As SqlHelperContext = ValidateContext(Context)
            If (_Context.Transaction Is Nothing) Then
                Throw New InvalidOperationException(STR_NoPendingTransactions)
            Else
                _Context.Transaction.Save(SavePointName)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Context overloads run on the context's already open connection and shared command, inside
    ''' its transaction if one was begun. Unlike the connection-string overloads they make a single
    ''' attempt and let any exception propagate. Passing the context object rather than a String
    ''' selects these overloads.
    ''' </summary>
    Public Shared Function ExecuteNonQuery(ByRef Context As Object, ByVal eType As System.Data.CommandType, ByVal CommandText As String, ByVal ParamArray Parameters() As SqlParameter) As Integer
        If (CommandText.Length = 0) Then
            Throw New ArgumentOutOfRangeException(STR_ArgCommandTextNotOptional, "CommandText")
        Else
            Dim _Context As SqlHelperContext = ValidateContext(Context)
            _Context.CommandText = CommandText
            _Context.Command.CommandType = eType
            ' Parameters from the previous call on this shared command are removed first;
            ' otherwise they would accumulate and be sent again with the new text.
            _Context.Command.Parameters.Clear()

            If (Parameters.Length > 0) Then
                _Context.Command.Parameters.AddRange(Parameters)
            End If

            Return _Context.Command.ExecuteNonQuery()
        End If
    End Function

    ''' <summary>
    ''' Same steps as the context ExecuteNonQuery, returning the first column of the first row.
    ''' </summary>
    Public Shared Function ExecuteScalar(ByRef Context As Object, ByVal eType As System.Data.CommandType, ByVal CommandText As String, ByVal ParamArray Parameters() As SqlParameter) As Object
        If (CommandText.Length = 0) Then
            Throw New ArgumentOutOfRangeException(STR_ArgCommandTextNotOptional, "CommandText")
        Else
            Dim _Context As SqlHelperContext = ValidateContext(Context)
            _Context.CommandText = CommandText
            _Context.Command.CommandType = eType
            _Context.Command.Parameters.Clear()

            If (Parameters.Length > 0) Then
                _Context.Command.Parameters.AddRange(Parameters)
            End If

            Return _Context.Command.ExecuteScalar()
        End If
    End Function

    ''' <summary>
    ''' The reader is opened without CloseConnection, so closing it leaves the context's connection
    ''' open for later calls. It must be closed before the next command on this context, since a
    ''' connection serves one open reader at a time unless multiple active result sets are enabled.
    ''' </summary>
    Public Shared Function ExecuteReader(ByRef Context As Object, ByVal eType As System.Data.CommandType, ByVal CommandText As String, ByVal ParamArray Parameters() As SqlParameter) As SqlDataReader
        If (CommandText.Length = 0) Then
            Throw New ArgumentOutOfRangeException(STR_ArgCommandTextNotOptional, "CommandText")
        Else
            Dim _Context As SqlHelperContext = ValidateContext(Context)
            _Context.CommandText = CommandText
            _Context.Command.CommandType = eType
            _Context.Command.Parameters.Clear()

            If (Parameters.Length > 0) Then
                _Context.Command.Parameters.AddRange(Parameters)
            End If

            Return _Context.Command.ExecuteReader()
        End If
    End Function

    ''' <summary>
    ''' Appends the shared settings unless the caller's string already names them, checked
    ''' case-insensitively by upper-casing. For example, "Server=s;Database=d" with ApplicationName
    ''' "App" and timeout 30 gives "Server=s;Database=d;APPLICATION NAME=App;CONNECTION
    ''' TIMEOUT=30;". If the input contains "Connect Timeout=5", only the name is added.
    ''' </summary>
    Friend Shared Function BuildConnectionString(ByVal ConnString As String) As String
        ' Each setting is read once into a local, so the check and the appended value agree even
        ' if another thread changes the setting meanwhile.
        Dim _AppName As String = ApplicationName
        Dim _ConnTimeout As Integer = ConnectionTimeout
        Dim sb As New StringBuilder(ConnString.Length + 200)
        sb.Append(ConnString)
        ' A separator is added only when the string does not already end in one, trailing spaces
        ' ignored, so the appended pairs are always delimited from the caller's last pair.
        If ConnString.Length > 0 AndAlso Not ConnString.TrimEnd().EndsWith(";") Then
            sb.Append(";")
        End If
        sb.Append((If(_AppName.Length = 0 OrElse ConnString.ToUpper.Contains("APPLICATION NAME"), String.Empty, String.Format("APPLICATION NAME={0};", _AppName))))
        sb.Append((If(_ConnTimeout = 0 OrElse ConnString.ToUpper.Contains("CONNECTION TIMEOUT") OrElse ConnString.ToUpper.Contains("CONNECT TIMEOUT"), String.Empty, String.Format("CONNECTION TIMEOUT={0};", _ConnTimeout))))


        Return sb.ToString
    End Function

    ''' <summary>
    ''' Treats a failure as transient when the message ends, ignoring case, with one of these
    ''' network error texts followed by a closing parenthesis, or when Number equals
    ''' ErrorNumbers.Timeout. Used by the stateless Execute* loops and by
    ''' SqlHelperContext.Initialize.
    ''' </summary>
    Public Shared Function SqlExceptionIsRetryable(ByVal ex As SqlException) As Boolean
        Return ex.Message.EndsWith("No such host is known.)", StringComparison.CurrentCultureIgnoreCase) OrElse _
            ex.Message.EndsWith("The semaphore timeout period has expired.)", StringComparison.CurrentCultureIgnoreCase) OrElse _
            ex.Message.EndsWith("The specified network name is no longer available.)", StringComparison.CurrentCultureIgnoreCase) OrElse _
            ex.Message.EndsWith("An existing connection was forcibly closed by the remote host.)", StringComparison.CurrentCultureIgnoreCase) OrElse _
            ex.Message.EndsWith("The requested name is valid, but no data of the requested type was found.)", StringComparison.CurrentCultureIgnoreCase) OrElse _
            ex.Message.EndsWith("No connection could be made because the target machine actively refused it.)", StringComparison.CurrentCultureIgnoreCase) OrElse _
            ex.Message.EndsWith("An established connection was aborted by the software in your host machine.)", StringComparison.CurrentCultureIgnoreCase) OrElse _
            ex.Message.EndsWith("A connection attempt failed because the connected party did not properly respond after a period of time, or established connection failed because connected host has failed to respond.)", StringComparison.CurrentCultureIgnoreCase) OrElse _
            ex.Number = ErrorNumbers.Timeout
    End Function

    ''' <summary>
    ''' Rejects empty connection strings and command text before any connection is opened; the
    ''' connection string is checked first.
    ''' </summary>
    Private Shared Sub ValidateArgs(ByVal ConnString As String, ByVal CommandText As String)
        If (ConnString.Length = 0) Then
            Throw New ArgumentOutOfRangeException(STR_ArgConnStringMustBeValid, "ConnString")
        ElseIf (CommandText.Length = 0) Then
            Throw New ArgumentOutOfRangeException(STR_ArgCommandTextNotOptional, "CommandText")
        End If
    End Sub

    ''' <summary>
    ''' Nothing or an object of another type gives ArgumentException; a context never initialized or
    ''' already destroyed gives InvalidOperationException.
    ''' </summary>
    Private Shared Function ValidateContext(ByRef Context As Object) As SqlHelperContext
        If (Context Is Nothing) Then
            Throw New ArgumentException(STR_InvalidContext)
        Else
            Dim _Context As SqlHelperContext = TryCast(Context, SqlHelperContext)
            If (_Context Is Nothing) Then
                Throw New ArgumentException(STR_InvalidContext)
            End If

            If (Not _Context.IsInitialized) Then
                Throw New InvalidOperationException(STR_InvalidContext)
            End If

            Return _Context
        End If
    End Function
End Class
''' <summary>
''' Holds one SqlConnection and one SqlCommand that stay open from Initialize until Destroy, letting
''' SqlHelper's context overloads run several statements on the same connection and transaction.
''' </summary>
Friend NotInheritable Class SqlHelperContext
    Implements IDisposable

#Region " IDisposable Support "
    ' Do not change or add Overridable to these methods.
    ' Put cleanup code in Dispose(ByVal disposing As Boolean).
    Private disposedValue As Boolean = False ' To detect redundant calls

    ' IDisposable
    Protected Sub Dispose(ByVal disposing As Boolean)
        ' Only Dispose() calls this, always with True; disposedValue turns every later Dispose
        ' call into a no-op.
        If Not Me.disposedValue Then
            If disposing Then
                Me.Destroy()
            End If
        End If
        Me.disposedValue = True
    End Sub

#Region " IDisposable Support "
    ' Do not change or add Overridable to this method.
    ' Put cleanup code in Dispose(ByVal disposing As Boolean).
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in
        ' Dispose( ByVal disposing As Boolean) above.
        Dispose(True)
        ' Destroy checks IsInitialized itself, so calling Dispose after DestroyContext does
        ' nothing further.
        GC.SuppressFinalize(Me)
    End Sub
#End Region

#End Region
    ''' <summary>
    ''' Leaves the connection string empty, so Initialize throws until ConnectionString is set.
    ''' </summary>
    Protected Friend Sub New()
    End Sub

    Protected Friend Sub New(ByVal ConnectionString As String)
        _ConnectionString = ConnectionString
    End Sub

    ''' <summary>
    ''' Retry limit for Initialize, fixed at 15 and independent of SqlHelper.MaxTries.
    ''' </summary>
    Private Const _MaxTries As Integer = 15
    Private _ConnectionString As String = String.Empty
    Private _Connection As SqlConnection = Nothing
    Private _Command As SqlCommand = Nothing
    Private _Transaction As SqlTransaction = Nothing
    Private _IsInitialized As Boolean = False

    Protected Friend Property ConnectionString() As String
        Get
            Return _ConnectionString
        End Get
        Set(ByVal value As String)
            _ConnectionString = value
        End Set
    End Property

    Protected Friend ReadOnly Property IsInitialized() As Boolean
        Get
            Return _IsInitialized
        End Get
    End Property

    Protected Friend ReadOnly Property Connection() As SqlConnection
        Get
            Return _Connection
        End Get
    End Property

    Protected Friend ReadOnly Property Command() As SqlCommand
        Get
            Return _Command
        End Get
    End Property

    ''' <summary>
    ''' Reads and writes go straight to the command, so this is usable only after Initialize has
    ''' created it.
    ''' </summary>
    Protected Friend Property CommandText() As String
        Get
            Return _Command.CommandText
        End Get
        Set(ByVal value As String)
            _Command.CommandText = value
        End Set
    End Property

    ''' <summary>
    ''' Kept on the command rather than in a field, so whatever transaction is set here is attached
    ''' to every statement this context runs.
    ''' </summary>
    Protected Friend Property Transaction() As SqlTransaction
        Get
            Return _Command.Transaction
        End Get
        Set(ByVal value As SqlTransaction)
            _Command.Transaction = value
        End Set
    End Property
    ''' <summary>
    ''' Opens the connection with the same retry policy as SqlHelper's stateless calls and confirms
    ''' the server answers a trivial query. A second call throws, and _IsInitialized is set only
    ''' after success, so a failed Initialize leaves the context rejected by ValidateContext.
    ''' </summary>
    Protected Friend Sub Initialize()
        If (_IsInitialized) Then
            Throw New InvalidOperationException("ContextHelper cannot be Initialized because it has already been initialized previously.")
        End If

        If (_ConnectionString.Length = 0) Then
            Throw New InvalidOperationException("ContextHelper cannot be initialized until a valid connection string is set.")
        End If

        Dim trycounter As Integer = 0
        Dim complete As Boolean = False
        ' Built once outside the loop, so every attempt uses the same connection settings.
        Dim tmp As String = SqlHelper.BuildConnectionString(_ConnectionString)

        While Not complete
            Try
                _Connection = New SqlConnection(tmp)
                _Command = New SqlCommand("SELECT GETDATE()", _Connection)
                _Connection.Open()
                _Command.ExecuteScalar()
                ' Clears the probe query so the command carries no text until a context Execute*
                ' call sets it.
                _Command.CommandText = String.Empty

                complete = True  'completed successfully

            Catch ex As SqlException
                ' Only the failed connection is closed here; the next iteration replaces both
                ' connection and command.
                _Connection.Close()
                trycounter += 1
                If trycounter < _MaxTries AndAlso SqlHelper.SqlExceptionIsRetryable(ex) Then
                Else
                    complete = True
                    Throw ex
                End If
            End Try
        End While

        _IsInitialized = True
    End Sub

    ''' <summary>
    ''' Does nothing unless initialized, so repeated Destroy or Dispose calls after the first are
    ''' no-ops. Resetting _IsInitialized makes ValidateContext reject the context afterwards and
    ''' allows Initialize to run again.
    ''' </summary>
    Protected Friend Sub Destroy()
        If (_IsInitialized) Then
            If _Connection IsNot Nothing Then
                _Connection.Close()
                _Connection.Dispose()
                _Connection = Nothing
            End If
            If _Command IsNot Nothing Then
                _Command.Dispose()
                _Command = Nothing
            End If
            If _Transaction IsNot Nothing Then
                _Transaction.Dispose()
                _Transaction = Nothing
            End If
            _IsInitialized = False
        End If
    End Sub
End Class
