/*
 * Wraps one SQL Server connection and runs stored procedures, text SQL and scalar or non-query
 * commands on it, returning readers, DataSets, DataViews or values. Connection strings and the
 * command timeout come from the app configuration, and the choice between the in-house and live
 * keys depends on GenericLib.IsTestOrDeveloperMachine. The Exec* methods route failures through
 * HandleError, which records a sticky error code and then throws or swallows according to
 * HandleExceptions. Once an error is recorded, every Exec* method returns null until
 * ClearLastError is called. The Execute family skips that error state and lets exceptions
 * propagate.
 */
using System;
using System.Collections.Generic;
using System.Collections.Specialized;
using System.Data;
using System.Data.SqlClient;
using System.Configuration;

namespace PRISATRO.Utilities.Database {
	public class PRISATRODatabase : IDisposable {
		private const int DEFAULT_COMMAND_TIMEOUT = 30;
		/// <summary>
		/// Static, so it counts successful executions across every instance in the process, not per
		/// object.
		/// </summary>
		public static long NumberOfSqlHits = 0;

		private string m_connectionString = "";
		private SqlConnection m_connection;
		/// <summary>
		/// Sticky error state: any value other than NoError makes each Exec* method return null at
		/// once, without touching the database.
		/// </summary>
		private ITCSQLErrors m_lastError = ITCSQLErrors.NoError;
		private bool m_handleExceptions = false;
		private string m_systemErrorMessage = "";
		private int m_commandTimeout = DEFAULT_COMMAND_TIMEOUT;
		private MissingSchemaAction m_missingSchemaAction = MissingSchemaAction.Add;
		private SqlTransaction m_transaction;

		public MissingSchemaAction MissingSchemaAction { get { return m_missingSchemaAction; } set { m_missingSchemaAction = value; } }
		public SqlTransaction Transaction { get { return m_transaction; } set { m_transaction = value; } }

		/// <summary>
		/// Stores the code and trimmed message first, so LastError and ErrorMessage describe the
		/// failure even when the exception is rethrown.
		/// </summary>
		protected void HandleError(ITCSQLErrors errorCode, Exception except) {
			m_lastError = errorCode;
			m_systemErrorMessage = except.Message.Trim();
			// With HandleExceptions false the caller gets the exception; with it true the caller
			// must check for a null result or LastError.
			if (!m_handleExceptions) throw except;
		}

		public static bool ColumnExists(IDataRecord resultSet, string columnToCheckFor) {
			// Many obvious uses to this method where you have no control over the field structure
			// (ex: SELECT * FROM ...) but when you know you need the field in the data base.
			// That's what we're trying to solve here.
			try {
				List<string> fields = new List<string>();
				// Names are gathered by ordinal position, from 0 to FieldCount - 1.
				for (int i = 0; i < resultSet.FieldCount; i++) fields.Add(resultSet.GetName(i));
				return fields.Exists(delegate(string field) {
					// Matching ignores case, so a column named "UserID" is found when checking for
					// "userid".
					return field.Equals(columnToCheckFor, StringComparison.OrdinalIgnoreCase);
				});
			} catch {
				// Any failure while reading the field names reports the column as absent instead
				// of throwing.
				return false;
			}
		}

		public static string GetConnectionStringFromWebConfig() {

			// Fallback source, used only when the plain appSettings key is missing or empty; it
			// stays null if the section is not a NameValueCollection.
			NameValueCollection section = ConfigurationManager.GetSection("secureAppSettings") as NameValueCollection;
			string conn = string.Empty;
			bool istestmachine = GenericLib.IsTestOrDeveloperMachine();

			if (istestmachine) {
				//@ debug mode.....get the inhouse connection string from the config file
				conn = ConfigurationManager.AppSettings["inhouseConnectionString"];

				// If both sources lack the key, the returned value can be null or empty.
				if (string.IsNullOrEmpty(conn))
					if (section != null)
						conn = section["inhouseConnectionString"];

				return conn;
			} else {
				//@ Live sserver......get the live connection string from the config file
				conn = ConfigurationManager.AppSettings["liveConnectionString"];

				if (string.IsNullOrEmpty(conn))
					if (section != null)
						conn = section["liveConnectionString"];

				return conn;
			}
		}

		public string GetPasswordFromConnectionString() {
			// Adds the length of "pwd=" to land on the first character of the value. For
			// "Server=x;User Id=u;Pwd=p;" the match is at 19, so the start is 23, the next ";" is
			// at 24, and the result is "p".
			int startLocation = ConnectionString.ToLower().IndexOf("pwd=", StringComparison.OrdinalIgnoreCase) + 4;
			// The value must end with ";" for this end position to be found.
			int endLocation = ConnectionString.ToLower().IndexOf(";", startLocation, StringComparison.OrdinalIgnoreCase);
			return StringLib.SubString(ConnectionString, startLocation, endLocation - startLocation);
		}

		public string GetUserIDFromConnectionString() {
			// Adds the 8 characters of "user id=". For "Server=x;User Id=u;Pwd=p;" the key is at
			// 9, the value starts at 17, the ";" is at 18, and the result is "u".
			int startLocation = ConnectionString.ToLower().IndexOf("user id=", StringComparison.OrdinalIgnoreCase) + 8;
			int endLocation = ConnectionString.ToLower().IndexOf(";", startLocation, StringComparison.OrdinalIgnoreCase);
			return StringLib.SubString(ConnectionString, startLocation, endLocation - startLocation);
		}

		/// <summary>
		/// Retrieves sql command timeout value from web.config. If value is missing, the DEFAULT_COMMAND_TIMEOUT const is used.
		/// </summary>
		/// <returns></returns>
		public static int GetCommandTimeoutFromWebConfig() {
			// Convert.ToInt32 throws FormatException when the setting holds non-numeric text; only
			// a missing key falls back to 30 seconds.
			if (ConfigurationManager.AppSettings["ITCDBCommandTimeout"] != null) return Convert.ToInt32(ConfigurationManager.AppSettings["ITCDBCommandTimeout"]);
			else return DEFAULT_COMMAND_TIMEOUT;
		}

		/// <summary>
		/// Retrieves connection string by looking up connection string in web.config based on web server environment (development/testing/production).
		/// The 'appSettingName' parameter any be used for multiple connection strings.
		/// For Example, you have 3 string to connect to 3 different databases in the same WS environment. Simply add an app setting named 'appSettingName' to use with this method.
		/// </summary>
		/// <param name="appSettingName">Looked up as 'inhouse' + appSettingName for inhouse, 'live' + appSettingName for live</param>
		/// <returns></returns>
		public static string GetConnectionStringFromWebConfig(string appSettingName) {
			// Same lookup as the parameterless overload, with the key built as a prefix plus
			// appSettingName. For example, "Reports" reads "inhouseReports" or "liveReports".
			NameValueCollection section = ConfigurationManager.GetSection("secureAppSettings") as NameValueCollection;
			string conn = string.Empty;
			bool istestmachine = GenericLib.IsTestOrDeveloperMachine();

			if (istestmachine) {
				//@ debug mode.....get the inhouse connection string from the config file
				conn = ConfigurationManager.AppSettings["inhouse" + appSettingName];

				if (string.IsNullOrEmpty(conn))
					if (section != null)
						conn = section["inhouse" + appSettingName];

				return conn;
			} else {
				//@ Live sserver......get the live connection string from the config file
				conn = ConfigurationManager.AppSettings["live" + appSettingName];

				if (string.IsNullOrEmpty(conn))
					if (section != null)
						conn = section["live" + appSettingName];

				return conn;
			}
		}


		/// <summary>
		/// Reads the connection string from configuration each time an instance is created this
		/// way.
		/// </summary>
		public PRISATRODatabase(): this(GetConnectionStringFromWebConfig()) { }
		/// <summary>
		/// Creates the SqlConnection but does not open it; each Exec* method or Execute opens it
		/// when needed.
		/// </summary>
		public PRISATRODatabase(string connectionString) {
			m_connection = new SqlConnection(connectionString);
			m_connectionString = connectionString;
			// The configured timeout replaces the default, and every command built later copies
			// CommandTimeout.
			m_commandTimeout = GetCommandTimeoutFromWebConfig();
		}

		public virtual void CloseConnection() {
			m_connection.Close();
		}

		/// <summary>
		/// Execute a sql procedure with no stored parametes
		/// </summary>
		/// <param name="procedureName">Name of stored procedure</param>
		/// <param name="parameters"></param>
		/// <returns></returns>
		public virtual SqlDataReader ExecStoredProcedure(string procedureName, params ITCSQLParameter[] parameters) {
			// Uses the auto close/open path with no transaction.
			return ExecStoredProcedure(procedureName, true, null, parameters);
		}

    /// <summary>
    /// Core stored-procedure path. It closes the connection if asked, builds the command and
    /// parameters, reopens, and runs ExecuteReader; the reader stays on the shared connection.
    /// </summary>
    public virtual SqlDataReader ExecStoredProcedure(string procedureName, bool autoCloseOpenConnection,
        SqlTransaction transaction, params ITCSQLParameter[] parameters) {
      if (m_lastError != ITCSQLErrors.NoError) return null;
      // Closing the connection also ends any reader still open from an earlier call on this
      // instance.
      if (autoCloseOpenConnection) m_connection.Close();
      SqlDataReader resultSet = null;
      string stringValue = "";
      SqlCommand dbCommand = new SqlCommand(procedureName, m_connection);
      // With autoCloseOpenConnection false, the caller must already have the connection open, and
      // any transaction must belong to that connection.
      if (transaction != null) dbCommand.Transaction = transaction;
      dbCommand.CommandTimeout = CommandTimeout;
      dbCommand.CommandType = CommandType.StoredProcedure;
      // fill input parameters
      for (int i = 0; i < parameters.Length; i++) {
        if (parameters[i].ParamSize > 0) {
          if (parameters[i].ParamValue is System.String) {
            // trim to fit in db field based on length
            stringValue = ((System.String)parameters[i].ParamValue);
            // Over-long strings are cut to ParamSize and written back into the caller's parameter
            // object. With ParamSize 5, "abcdefgh" becomes "abcde".
            if (stringValue.Length > parameters[i].ParamSize) {
              parameters[i].ParamValue = stringValue.Substring(0, parameters[i].ParamSize);
            }
          }
          // A ParamSize of 0 or less adds the parameter without a size and without trimming.
          dbCommand.Parameters.Add(parameters[i].ParamName, parameters[i].ParamType,
          parameters[i].ParamSize).Value = parameters[i].ParamValue;
        } else dbCommand.Parameters.Add(parameters[i].ParamName, parameters[i].ParamType).Value =
            parameters[i].ParamValue;
      }
      if (autoCloseOpenConnection) {
        try {
          m_connection.Open();
        }
        catch (Exception ex) {
          // If HandleExceptions is true, execution continues here with m_lastError set, and the
          // check below skips the execute step.
          HandleError(ITCSQLErrors.OpenError, ex);
        }
      }
      try {
        if (m_lastError == ITCSQLErrors.NoError) {
          resultSet = dbCommand.ExecuteReader();
          // The counter is incremented only after ExecuteReader returns without throwing.
          NumberOfSqlHits++;
        }
      } catch (Exception ex) {
        HandleError(ITCSQLErrors.ExecuteError, ex);
      }
      // Guarantees a null result whenever an open or execute error was recorded during this call.
      if (m_lastError != ITCSQLErrors.NoError) resultSet = null;
      return resultSet;
    }

		/// <summary>
		/// Execute a sql procedure with the stored parametes
		/// </summary>
		/// <param name="procedureName">Name of stored procedure</param>
		/// <param name="parameters">Collection of stored parameters</param>
		/// <param name="autoCloseOpenConnection">Default: true.  Repeated calls to the database should in certain instances be allowed on the same connection for a performance boost.  AutoCommit == false allows for the manual opening and closing of the connection for a method.</param>
		/// <returns></returns>
		public virtual SqlDataReader ExecStoredProcedure(string procedureName, bool autoCloseOpenConnection, params ITCSQLParameter[] parameters) {
			// Passes no transaction; autoCloseOpenConnection false reuses whatever connection
			// state the caller set up.
			return ExecStoredProcedure(procedureName, autoCloseOpenConnection, null, parameters);
		}

		/// <summary>
		/// DataSet form of the stored-procedure path, with the same trimming and error rules but no
		/// transaction support.
		/// </summary>
		public virtual DataSet ExecStoredProcedureDataSet(string procedureName, bool autoCloseOpenConnection,
				params ITCSQLParameter[] parameters) {
			if (m_lastError != ITCSQLErrors.NoError) return null;
			if (autoCloseOpenConnection) m_connection.Close();
			string stringValue = "";
			SqlCommand dbCommand = new SqlCommand(procedureName, m_connection);
			dbCommand.CommandTimeout = CommandTimeout;
			dbCommand.CommandType = CommandType.StoredProcedure;
			SqlDataAdapter dataAdapter = new SqlDataAdapter(dbCommand);
			DataSet resultSet = new DataSet();
			// fill input parameters
			for (int i = 0; i < parameters.Length; i++) {
				if (parameters[i].ParamSize > 0) {
					if (parameters[i].ParamValue is System.String) {
						// trim to fit in db field based on length
						stringValue = ((System.String)parameters[i].ParamValue);
						if (stringValue.Length > parameters[i].ParamSize) {
							parameters[i].ParamValue = stringValue.Substring(0, parameters[i].ParamSize);
						}
					}
					dbCommand.Parameters.Add(parameters[i].ParamName, parameters[i].ParamType,
					parameters[i].ParamSize).Value = parameters[i].ParamValue;
				} else dbCommand.Parameters.Add(parameters[i].ParamName, parameters[i].ParamType).Value =
							parameters[i].ParamValue;
			}
			if (autoCloseOpenConnection) {
				try {
					// With autoCloseOpenConnection false and a closed connection,
					// SqlDataAdapter.Fill opens and closes the connection itself.
					m_connection.Open();
				}
				catch (Exception ex) {
					HandleError(ITCSQLErrors.OpenError, ex);
				}
			}
			try {
				if (m_lastError == ITCSQLErrors.NoError) {
					// Because the connection was opened explicitly above, Fill leaves it open
					// after loading the results.
					dataAdapter.Fill(resultSet);
					NumberOfSqlHits++;
				}
			} catch (Exception ex) {
				HandleError(ITCSQLErrors.ExecuteError, ex);
			}
			if (m_lastError != ITCSQLErrors.NoError) resultSet = null;
			return resultSet;
		}

		public virtual DataSet ExecSqlStatementDataSet(string sql) {
			if (m_lastError != ITCSQLErrors.NoError) return null;
			// Always starts from a closed connection and then reopens it, so any earlier reader on
			// this instance is ended.
			m_connection.Close();
			SqlDataAdapter dataAdapter = new SqlDataAdapter(new SqlCommand(sql, m_connection) {
				CommandTimeout = CommandTimeout,
				CommandType = CommandType.Text
			});
			DataSet resultSet = new DataSet();
			try {
				m_connection.Open();
			} catch (Exception ex) {
				HandleError(ITCSQLErrors.OpenError, ex);
			}
			try {
				if (m_lastError == ITCSQLErrors.NoError) {
					dataAdapter.Fill(resultSet);
					NumberOfSqlHits++;
				}
			} catch (Exception ex) {
				HandleError(ITCSQLErrors.ExecuteError, ex);
			}
			if (m_lastError != ITCSQLErrors.NoError) resultSet = null;
			return resultSet;
		}

		/// <summary>
		/// Runs parameterized text SQL. The caller's SqlParameter objects are added to the command
		/// directly rather than copied.
		/// </summary>
		public virtual DataSet ExecSqlStatementDataSet(string sql, params SqlParameter[] parameters) {
			if (m_lastError != ITCSQLErrors.NoError) return null;
			m_connection.Close();
			SqlCommand dbCommand = new SqlCommand(sql, m_connection);
			dbCommand.CommandTimeout = CommandTimeout;
			dbCommand.CommandType = CommandType.Text;

			string stringValue;
			for (int i = 0; i < parameters.Length; i++) {
				// Null entries in the array are skipped, both here and when parameters are added.
				if (parameters[i] != null && parameters[i].Size > 0) {
					if (parameters[i].Value is string) {
						// trim to fit in db field based on length
						stringValue = (string)parameters[i].Value;
						if (stringValue.Length > parameters[i].Size) {
							// Trimming changes the Value of the caller's own SqlParameter.
							parameters[i].Value = stringValue.Substring(0, parameters[i].Size);
						}
					}
				}

				// A SqlParameter can belong to only one command's collection at a time, so these
				// instances cannot be added to another command while this one holds them.
				if (parameters[i] != null) dbCommand.Parameters.Add(parameters[i]);
			}

			SqlDataAdapter dataAdapter = new SqlDataAdapter(dbCommand);
			DataSet resultSet = new DataSet();
			try {
				m_connection.Open();
			}
			catch (Exception ex) {
				HandleError(ITCSQLErrors.OpenError, ex);
			}

			try {
				if (m_lastError == ITCSQLErrors.NoError) {
					dataAdapter.Fill(resultSet);
					NumberOfSqlHits++;
				}
			}
			catch (Exception ex) {
				HandleError(ITCSQLErrors.ExecuteError, ex);
			}
			if (m_lastError != ITCSQLErrors.NoError) resultSet = null;
			return resultSet;
		}

		/// <summary>
		/// The returned reader needs the connection open, so it stays usable only until the next
		/// call that closes the connection.
		/// </summary>
		public virtual SqlDataReader ExecSqlStatement(string sql) {
			if (m_lastError != ITCSQLErrors.NoError) return null;
			m_connection.Close();
			SqlDataReader resultSet = null;
			SqlCommand dbCommand = new SqlCommand(sql, m_connection);
			dbCommand.CommandTimeout = CommandTimeout;
			dbCommand.CommandType = CommandType.Text;
			try {
				m_connection.Open();
			} catch (Exception ex) {
				HandleError(ITCSQLErrors.OpenError, ex);
			}
			try {
				if (m_lastError == ITCSQLErrors.NoError) {
					resultSet = dbCommand.ExecuteReader();
					NumberOfSqlHits++;
				}
			} catch (Exception ex) {
				HandleError(ITCSQLErrors.ExecuteError, ex);
			}
			if (m_lastError != ITCSQLErrors.NoError) resultSet = null;
			return resultSet;
		}

		public virtual object ExecuteScalar(string sql, CommandType commandType, params System.Data.Common.DbParameter[] parameters) {
			// Returns the first column of the first row, or null when there are no rows.
			return Execute(sql, commandType, DBExecutionType.Scalar, parameters);
		}

		protected enum DBExecutionType {
			Reader,
			DataSet,
			DataView,
			NonQuery,
			Scalar
		}

		/// <summary>
		/// Shared engine for the Execute overloads. It ignores m_lastError and HandleError, so any
		/// exception reaches the caller directly.
		/// </summary>
		protected virtual object Execute(string sql, CommandType commandType, DBExecutionType executionType, params System.Data.Common.DbParameter[] parameters) {
			SqlCommand dbCommand = new SqlCommand(sql, m_connection);
			dbCommand.CommandTimeout = CommandTimeout;
			dbCommand.CommandType = commandType;
			// The Transaction property is used only on this path; the Exec* methods take a
			// transaction as an argument or not at all.
			if (Transaction != null) dbCommand.Transaction = Transaction;
			if (parameters != null) {
				foreach (System.Data.Common.DbParameter param in parameters) {
					// Each DbParameter is copied into a new SqlParameter, so the caller's objects
					// never join this command's collection.
					SqlParameter method_param = new SqlParameter();
					method_param.DbType = param.DbType;
					method_param.Direction = param.Direction;
					method_param.IsNullable = param.IsNullable;
					method_param.ParameterName = param.ParameterName;
					method_param.Size = param.Size;
					method_param.SourceColumn = param.SourceColumn;
					method_param.SourceVersion = param.SourceVersion;
					method_param.Value = param.Value;
					if (method_param.Value is string && method_param.Size > 0)
						method_param.Value = StringLib.SubString(method_param.Value.ToString(), 0, method_param.Size);

					dbCommand.Parameters.Add(method_param);
				}
			}
			// Opens the connection only if it is not already open, and never closes it, so it
			// stays open until CloseConnection or Dispose.
			if (m_connection.State != ConnectionState.Open) m_connection.Open();

			switch (executionType) {

				case DBExecutionType.DataSet:
					DataSet resultSet = new DataSet();
					using (SqlDataAdapter dataAdapter = new SqlDataAdapter(dbCommand)) {
						// The schema rule set through MissingSchemaAction, Add by default, applies
						// to both the DataSet and DataView cases.
						dataAdapter.MissingSchemaAction = this.MissingSchemaAction;
						dataAdapter.Fill(resultSet);
						NumberOfSqlHits++;
					}
					return resultSet;

				case DBExecutionType.DataView:
					resultSet = new DataSet();
					using (SqlDataAdapter dataAdapter = new SqlDataAdapter(dbCommand)) {
						dataAdapter.MissingSchemaAction = this.MissingSchemaAction;
						dataAdapter.Fill(resultSet);
						NumberOfSqlHits++;
					}
					// Wraps only the first table, so a statement that returns no result set fails
					// here.
					DataView dataView = new DataView(resultSet.Tables[0]);
					return dataView;

				case DBExecutionType.Reader:
					// Here the counter is incremented before the command runs, unlike the Exec*
					// methods, so a failing reader still counts.
					NumberOfSqlHits++;
					return dbCommand.ExecuteReader();

				case DBExecutionType.NonQuery:
					dbCommand.ExecuteNonQuery();
					NumberOfSqlHits++;
					// Copies values back by position into the caller's array, which is how output
					// parameters reach the caller.
					for (int i = 0; i < dbCommand.Parameters.Count; i++) parameters[i].Value = dbCommand.Parameters[i].Value;
					return null;

				case DBExecutionType.Scalar:
					NumberOfSqlHits++;
					return dbCommand.ExecuteScalar();

				
				default:
					return null;
			}
		}

		/// <summary>
		/// Chooses the execution mode by exact type match. Execute&lt;DataSet&gt; fills a DataSet,
		/// while a type such as SqlDataReader or DataTable is rejected with
		/// PRISATRODatabaseException.
		/// </summary>
		public virtual TResult Execute<TResult>(string sql, CommandType commandType, params System.Data.Common.DbParameter[] parameters) {

			if (typeof(TResult) == typeof(IDataReader))
				return (TResult)Execute(sql, commandType, DBExecutionType.Reader, parameters);

			if (typeof(TResult) == typeof(DataSet))
				return (TResult)Execute(sql, commandType, DBExecutionType.DataSet, parameters);

			if (typeof(TResult) == typeof(DataView))
				return (TResult)Execute(sql, commandType, DBExecutionType.DataView, parameters);


			throw new PRISATRODatabaseException(
				  "Execute does not support the specified return type [" + typeof(TResult).Name +
						  "].");
		}

		public virtual TResult Execute<TResult>(string sql, CommandType commandType) {
			// The cast passes a null array, which Execute's null check skips, rather than an array
			// holding one null element.
			return this.Execute<TResult>(sql, commandType, (System.Data.Common.DbParameter[])null);
		}

		public virtual void Execute(string sql, CommandType commandType, params System.Data.Common.DbParameter[] parameters) {
			// Runs as NonQuery, so output parameter values are copied back into the given array.
			Execute(sql, commandType, DBExecutionType.NonQuery, parameters);
		}

		public virtual void Execute(string sql, CommandType commandType) {
			Execute(sql, commandType, DBExecutionType.NonQuery, null);
		}

		/// <summary>
		/// Resets the sticky error so the Exec* methods will run again.
		/// </summary>
		public virtual void ClearLastError() {
			m_lastError = ITCSQLErrors.NoError;
			m_systemErrorMessage = "";
		}

		public virtual SqlConnection Connection {
			get {
				return m_connection;
			}
			set {
				// Replacing the connection does not change ConnectionString, and the two
				// properties are independent.
				m_connection = value;
			}
		}

		public virtual string ConnectionString {
			get {
				return m_connectionString;
			}
			set {
				// Changing this affects only the GetPasswordFromConnectionString and
				// GetUserIDFromConnectionString parsing, not the open SqlConnection.
				m_connectionString = value;
			}
		}

		public virtual int CommandTimeout {
			get {
				return m_commandTimeout;
			}
			set {
				m_commandTimeout = value;
			}
		}

		public virtual ITCSQLErrors LastError {
			get {
				return m_lastError;
			}
		}

		public virtual bool HandleExceptions {
			get {
				return this.m_handleExceptions;
			}
			set {
				this.m_handleExceptions = value;
			}
		}

		public virtual string SystemErrorMessage {
			get {
				return m_systemErrorMessage;
			}
			set {
				m_systemErrorMessage = value;
			}
		}

		public virtual string ErrorMessage {
			get {
				string systemMsg = "";
				// For example, ExecuteError with the system message "Timeout expired." gives
				// "Unable to execute database command.  [Timeout expired.]".
				if (m_systemErrorMessage.Length > 0) systemMsg = "  [" + m_systemErrorMessage + "]";
				switch (m_lastError) {
					case ITCSQLErrors.NoError: {
						return "";
					}
					case ITCSQLErrors.ExecuteError: {
						return "Unable to execute database command." + systemMsg;
					}
					case ITCSQLErrors.OpenError: {
						return "Unable to open connection to database." + systemMsg;
					}
					default: {
						return "";
					}
				}
			}
		}

		protected virtual void Dispose(bool disposing) {
			// Closes the connection whatever the value of disposing; the SqlConnection object is
			// closed rather than disposed.
			m_connection.Close();
		}

		public void Dispose() {
			Dispose(true);
			// Tells the garbage collector to skip finalization for this object after explicit
			// disposal.
			GC.SuppressFinalize(this);
		}
	}
}
