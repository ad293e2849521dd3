using System;
using System.Data;

namespace PRISATRO.Utilities.Database
{
	/// <summary>
	/// Base of the business records that ObjectSqlDbPersistence stores. It carries the record key
	/// (RecordID, InvalidNum until the record is first saved) and the date of the first save,
	/// which ObjectSqlDbPersistence stamps when it is still invalid. The other members are
	/// working data a record carries alongside its stored columns; they are not columns.
	/// A property named OverrideTableName with a non-empty value redirects the record to that
	/// table instead of the one named by its ClassStorageAttribute.
	/// </summary>
	[Serializable]
	public class BaseStoredRecord
	{
		private int			m_recordID = PRISATROConstants.InvalidNum;
		private DateTime	m_originalSaveDate = PRISATROConstants.InvalidDate;
		private string		m_overrideTableName = string.Empty;
		private string		m_bridgeDataStorage = string.Empty;
		private string		m_companyDataStorage = string.Empty;
		private string		m_companyModuleContentsDataStorage = string.Empty;
		private string		m_nonStoredDataStorage = string.Empty;
		private string		m_webAppStorage = string.Empty;
		private bool		m_hasSecondaryData;
		private bool		m_useSecondaryData;

		public BaseStoredRecord()
		{
		}

		#region Stored Properties

		/// <summary>
		/// Key of the record in its table; InvalidNum for a record not saved yet.
		/// </summary>
		[PropertyStorage(SqlDbType.Int, IsKeyField = true)]
		public virtual int RecordID
		{
			get { return m_recordID; }
			set { m_recordID = value; }
		}

		/// <summary>
		/// When the record was first saved; InvalidDate until then.
		/// </summary>
		[PropertyStorage(SqlDbType.DateTime)]
		public virtual DateTime OriginalSaveDate
		{
			get { return m_originalSaveDate; }
			set { m_originalSaveDate = value; }
		}

		#endregion

		#region Working Data

		/// <summary>
		/// Table to use instead of the class's own; empty for the class's table.
		/// </summary>
		public virtual string OverrideTableName
		{
			get { return m_overrideTableName; }
			set { m_overrideTableName = value ?? string.Empty; }
		}

		/// <summary>
		/// Data kept for a bridge to another agency system.
		/// </summary>
		public virtual string BridgeDataStorage
		{
			get { return m_bridgeDataStorage; }
			set { m_bridgeDataStorage = value; }
		}

		/// <summary>
		/// Data kept for the insurance company the record is written with.
		/// </summary>
		public virtual string CompanyDataStorage
		{
			get { return m_companyDataStorage; }
			set { m_companyDataStorage = value; }
		}

		/// <summary>
		/// Contents of the company module that produced CompanyDataStorage.
		/// </summary>
		public virtual string CompanyModuleContentsDataStorage
		{
			get { return m_companyModuleContentsDataStorage; }
			set { m_companyModuleContentsDataStorage = value; }
		}

		/// <summary>
		/// Data carried with the record that is never stored.
		/// </summary>
		public virtual string NonStoredDataStorage
		{
			get { return m_nonStoredDataStorage; }
			set { m_nonStoredDataStorage = value; }
		}

		/// <summary>
		/// Data kept for the web application.
		/// </summary>
		public virtual string WebAppStorage
		{
			get { return m_webAppStorage; }
			set { m_webAppStorage = value; }
		}

		/// <summary>
		/// The record has secondary data.
		/// </summary>
		public virtual bool HasSecondaryData
		{
			get { return m_hasSecondaryData; }
			set { m_hasSecondaryData = value; }
		}

		/// <summary>
		/// The secondary data is to be used.
		/// </summary>
		public virtual bool UseSecondaryData
		{
			get { return m_useSecondaryData; }
			set { m_useSecondaryData = value; }
		}

		#endregion
	}
}
