using System;
using System.Data;

namespace PRISATRO.Utilities.Database
{
	/// <summary>
	/// Marks a property that ObjectSqlDbPersistence stores in a column of the class's table
	/// (see ClassStorageAttribute). The column has the property's name.
	/// DBDataType Variant marks a child object (or, with IsArrayList, a list of child objects whose
	/// item type is ListItemType); such properties are never columns. A property whose
	/// ForeignKeyClassType is set holds the RecordID of the parent record of that type.
	/// </summary>
	[AttributeUsage(AttributeTargets.Property, AllowMultiple = false, Inherited = true)]
	public sealed class PropertyStorageAttribute : Attribute
	{
		private SqlDbType	m_dbDataType;
		private int			m_size = PRISATROConstants.InvalidNum;
		private bool		m_isKeyField;
		private Type		m_foreignKeyClassType;
		private Type		m_enumerationType;
		private string		m_enumerationValues;
		private Type		m_enumerationConstHolderType;
		private bool		m_isArrayList;
		private Type		m_listItemType;
		private bool		m_isSaveable = true;
		private bool		m_isLoadable = true;
		private bool		m_isEncrypted;
		private object		m_defaultValue;
		private bool		m_allowNulls = true;
		private string		m_overrideTableName;

		/// <summary>
		/// Constructor.
		/// </summary>
		/// <param name="dbDataType">SQL type of the column; Variant for child objects and lists.</param>
		public PropertyStorageAttribute( SqlDbType dbDataType )
		{
			m_dbDataType = dbDataType;
		}

		#region Public Properties

		/// <summary>
		/// SQL type of the column.
		/// </summary>
		public SqlDbType DBDataType
		{
			get { return m_dbDataType; }
		}

		/// <summary>
		/// Column size. Text longer than this is cut before it is saved. InvalidNum (the default)
		/// means the column type takes no size; int.MaxValue means (MAX).
		/// </summary>
		public int Size
		{
			get { return m_size; }
			set { m_size = value; }
		}

		/// <summary>
		/// The property holds the record's key (RecordID), which the database assigns (an identity
		/// column): it is loaded but never written, so a key field is not IsSaveable.
		/// </summary>
		public bool IsKeyField
		{
			get { return m_isKeyField; }
			set { m_isKeyField = value; }
		}

		/// <summary>
		/// For a link property: the class of the parent record whose RecordID it holds.
		/// </summary>
		public Type ForeignKeyClassType
		{
			get { return m_foreignKeyClassType; }
			set { m_foreignKeyClassType = value; }
		}

		/// <summary>
		/// For an enum property stored as text: the enum type. The member name is stored, or, when
		/// EnumerationValues and EnumerationConstHolderType are set, the entry of that string array
		/// at the enum's value.
		/// </summary>
		public Type EnumerationType
		{
			get { return m_enumerationType; }
			set { m_enumerationType = value; }
		}

		/// <summary>
		/// Name of a static string[] field on EnumerationConstHolderType holding the stored texts.
		/// </summary>
		public string EnumerationValues
		{
			get { return m_enumerationValues; }
			set { m_enumerationValues = value; }
		}

		/// <summary>
		/// Class that holds the EnumerationValues array.
		/// </summary>
		public Type EnumerationConstHolderType
		{
			get { return m_enumerationConstHolderType; }
			set { m_enumerationConstHolderType = value; }
		}

		/// <summary>
		/// The Variant property is a list of child records of type ListItemType.
		/// </summary>
		public bool IsArrayList
		{
			get { return m_isArrayList; }
			set { m_isArrayList = value; }
		}

		/// <summary>
		/// Type of the items of a list property (IsArrayList).
		/// </summary>
		public Type ListItemType
		{
			get { return m_listItemType; }
			set { m_listItemType = value; }
		}

		/// <summary>
		/// The property is written on save. True unless set otherwise, or the property is the key
		/// field.
		/// </summary>
		public bool IsSaveable
		{
			get { return m_isSaveable && !m_isKeyField; }
			set { m_isSaveable = value; }
		}

		/// <summary>
		/// The property is read on load. True unless set otherwise.
		/// </summary>
		public bool IsLoadable
		{
			get { return m_isLoadable; }
			set { m_isLoadable = value; }
		}

		/// <summary>
		/// The column is stored encrypted by the server's symmetric key.
		/// </summary>
		public bool IsEncrypted
		{
			get { return m_isEncrypted; }
			set { m_isEncrypted = value; }
		}

		/// <summary>
		/// Default of the column when it is added by a restructure; null for none.
		/// </summary>
		public object DefaultValue
		{
			get { return m_defaultValue; }
			set { m_defaultValue = value; }
		}

		/// <summary>
		/// Whether the column added by a restructure accepts NULL. True unless set otherwise.
		/// </summary>
		public bool AllowNulls
		{
			get { return m_allowNulls; }
			set { m_allowNulls = value; }
		}

		/// <summary>
		/// For a child object or list property: table its records go to instead of the table
		/// named by the child's ClassStorageAttribute.
		/// </summary>
		public string OverrideTableName
		{
			get { return m_overrideTableName; }
			set { m_overrideTableName = value; }
		}

		#endregion
	}
}
