using System;
using System.Data;

namespace PRISATRO.Utilities.Database
{
	/// <summary>
	/// One parameter of a stored procedure call made through PRISATRODatabase or the DBQueue.
	/// The value is sent as a SQL parameter, never pasted into the command text. A ParamSize of 0
	/// or less means "no size": the parameter is added without one and text is not trimmed.
	/// </summary>
	[Serializable]
	public class ITCSQLParameter
	{
		private string		m_paramName;
		private object		m_paramValue;
		private SqlDbType	m_paramType;
		private int			m_paramSize;

		/// <summary>
		/// Parameter without a size (numbers, dates, bits).
		/// </summary>
		/// <param name="paramName">Name with its leading '@', e.g. "@UserID".</param>
		/// <param name="paramValue">Value to send; null is sent as DBNull.</param>
		/// <param name="paramType">SQL type of the parameter.</param>
		public ITCSQLParameter( string paramName, object paramValue, SqlDbType paramType )
			: this( paramName, paramValue, paramType, 0 )
		{
		}

		/// <summary>
		/// Parameter with a size; text longer than the size is cut to it when the command is built.
		/// </summary>
		public ITCSQLParameter( string paramName, object paramValue, SqlDbType paramType, int paramSize )
		{
			m_paramName = paramName;
			m_paramValue = paramValue ?? DBNull.Value;
			m_paramType = paramType;
			m_paramSize = paramSize;
		}

		#region Public Properties

		public string ParamName
		{
			get { return m_paramName; }
			set { m_paramName = value; }
		}

		/// <summary>
		/// Settable because the command builders cut over-long text in place.
		/// </summary>
		public object ParamValue
		{
			get { return m_paramValue; }
			set { m_paramValue = value ?? DBNull.Value; }
		}

		public SqlDbType ParamType
		{
			get { return m_paramType; }
			set { m_paramType = value; }
		}

		public int ParamSize
		{
			get { return m_paramSize; }
			set { m_paramSize = value; }
		}

		#endregion
	}
}
