using System;
using System.Data;
using System.Collections.Generic;
using PRISATRO.Utilities.Database;

namespace PRISATRO.Utilities
{
	/// <summary>
	/// Summary description for DBQueueTransaction.
	/// </summary>
	public class DBQueueTransaction
	{
		#region Static and Member Variables

		private string							m_commandText = string.Empty;
		private List<ITCSQLParameter>			m_parameters = new List<ITCSQLParameter>();
		/// <summary>
		/// Defaults to two minutes after the object was created, not after it was queued.
		/// </summary>
		private DateTime						m_expirationTime = DateTime.Now.AddSeconds(120);
		private object							m_additionalData;
		private DBQueueItemExecutedCallback		m_itemExecutedCallback;
		private DBQueueGetParametersCallback	m_getParameters;
		/// <summary>
		/// Defaults to a stored procedure, so plain SQL text needs CommandType.Text.
		/// </summary>
		private CommandType						m_commandType = CommandType.StoredProcedure;
		
		/// <summary>
		/// Holds the date and time at which this transaction was created.
		/// </summary>
		private DateTime m_dateTimeAdded = DateTime.Now;

		#endregion

		#region Constructors

		public DBQueueTransaction()
		{
		}

		/// <summary>
		/// Makes a transaction with a simple command and no paramaters.
		/// </summary>
		/// <param name="commandText"></param>
		public DBQueueTransaction( string commandText)
		{
			CommandText = commandText;
		}
	
		/// <summary>
		/// Makes a transaction with a command and its parameters.
		/// </summary>
		/// <param name="commandText">Text of the command to execute.</param>
		public DBQueueTransaction( string commandText, params ITCSQLParameter[] parameters)
		{
			CommandText = commandText;
			// The params array is copied into the list; passing no parameters leaves the list
			// empty.
			Parameters.AddRange( parameters );
		}

		#endregion

		#region Public Properties

		public string CommandText
		{
			get { return m_commandText; }
			set { m_commandText = value; }
		}

		public List<ITCSQLParameter> Parameters
		{
			get { return m_parameters; }
			// Can be set to null, which would make the constructor's AddRange pattern fail if it
			// were used afterwards.
			set { m_parameters = value; }
		}

		public DateTime ExpirationTime
		{
			get { return m_expirationTime; }
			set { m_expirationTime = value; }
		}

		public object AdditionalData
		{
			get { return m_additionalData; }
			set { m_additionalData = value; }
		}

		public DBQueueGetParametersCallback GetParameters
		{
			get { return m_getParameters; }
			set { m_getParameters = value; }
		}

		public DBQueueItemExecutedCallback ItemExecutedCallback
		{
			get { return m_itemExecutedCallback; }
			set { m_itemExecutedCallback = value; }
		}

		public CommandType CommandType
		{
			get { return m_commandType; }
			set { m_commandType = value; }
		}

		/// <summary>
		/// Set to creation time by default and settable, for example when a transaction is rebuilt.
		/// </summary>
		public DateTime DateTimeAdded
		{
			get { return m_dateTimeAdded; }
			set { m_dateTimeAdded = value; }
		}

		#endregion
	}
}
