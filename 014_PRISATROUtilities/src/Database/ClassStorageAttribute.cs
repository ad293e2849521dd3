using System;

namespace PRISATRO.Utilities.Database
{
	/// <summary>
	/// Attribute that describes the name of the class in the DB.
	/// </summary>
	[AttributeUsage(AttributeTargets.Class)]
	public sealed class ClassStorageAttribute : Attribute
	{
		private string		m_tableName;
		/// <summary>
		/// False unless IsListHolder is set as a named argument on the attribute.
		/// </summary>
		private bool		m_isListHolder;

		/// <summary>
		/// Constructor.
		/// </summary>
		/// <param name="tableName">The name of the object in the database.</param>
		public ClassStorageAttribute( string tableName )
		{
			m_tableName = tableName;
		}

		#region Public Properties

		/// <summary>
		/// Name of the table in the database.
		/// </summary>
		public string TableName
		{
			get { return m_tableName; }
		}

		/// <summary>
		/// Indicates if objects of this type are list holders or not.
		/// </summary>
		public bool IsListHolder
		{
			get { return m_isListHolder; }
			set { m_isListHolder = value; }
		}

		#endregion
	}
}
