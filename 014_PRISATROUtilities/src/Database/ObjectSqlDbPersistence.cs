/*
 * Saves, loads, deletes and alters SQL Server tables for object trees by reflecting over
 * properties that carry PropertyStorageAttribute on classes that carry ClassStorageAttribute.
 * InitializeReflectionData must run on each instance before SQL is built: it finds the table name,
 * the persistable properties, the column list and, when asked, the current parameter values, and
 * it shares that metadata through a static list keyed by type name. Properties whose DBDataType is
 * Variant are sub-objects or lists, and each is handled by a child instance whose Parent points
 * back so that link columns receive the owner's RecordID. Loads can read rows from a CachedRecords
 * DataSet or from a dataset handed down through the parent instead of querying. Schema checks
 * compare the columns of a one-row select with the persistable properties and add missing columns
 * with ALTER TABLE.
 */
using System;
using System.Collections;
using System.ComponentModel;
using System.Data;
using System.Data.SqlClient;
using System.IO;
using System.Reflection;
using System.Web;
using System.Windows.Forms.VisualStyles;
using System.Collections.Generic;
using System.Xml.Serialization;
using System.Security.Principal;
using System.Security.Cryptography;
using System.Security.Permissions;
using System.Web.UI;

namespace PRISATRO.Utilities.Database
{
	/// <summary>
	/// ObjectSqlDbPersistence object
	/// This class uses reflection to store object tree structures (with properties marked by the PropertyStorageAttribute) to sql database.
	/// </summary>
	public class ObjectSqlDbPersistence
	{
		#region Private member variables
		
		//----PRIVATE MEMBER VARIABLES----
		private string tableName = "";
		/// <summary>
		/// Names of plain columns in property order: saveable, not Variant and not a list. Index i
		/// lines up with fieldValues[i] and with the parameter named "@" plus the same name.
		/// </summary>
		private List<string> fieldNames = new List<string>();
		/// <summary>
		/// Comma-joined fieldNames used as the INSERT column list, so fields A and B give "A,B".
		/// </summary>
		private string fieldNamesString = "";
		/// <summary>
		/// Names of columns whose values go through ENCRYPTBYKEY in SQL. It is filled only during a
		/// full reflection pass and only when CanEncrypt returns true.
		/// </summary>
		private List<string> encryptedFields = new List<string>();
		/// <summary>
		/// Values read from the object, one per fieldNames entry, with null turned into
		/// DBNull.Value so they can be passed as SqlParameter values.
		/// </summary>
		private List<object> fieldValues = new List<object>();
		private string fieldValuesString = "";
		private string fieldEqualsValuesString = "";
		/// <summary>
		/// Last SQL text built by this instance; NeedToRestructure also includes it in the logged
		/// error.
		/// </summary>
		private string sqlStatement;
		/// <summary>
		/// ClassStorageAttribute instances found on the type, inherited ones included.
		/// </summary>
		private object[] classAttributes;
		private PropertyInfo[] allPropertyInfos;
		private string m_newFieldsWarning = "";
		/// <summary>
		/// Columns that NeedToRestructure found missing, paired by index with newFieldAttributes;
		/// RestructureDatabase turns each pair into one ALTER TABLE.
		/// </summary>
		private List<PropertyInfo> newFields = new List<PropertyInfo>();
		private List<PropertyStorageAttribute> newFieldAttributes = new List<PropertyStorageAttribute>();
		private Type objectType;
		/// <summary>
		/// Copied from ClassStorageAttribute.IsListHolder. A list holder may lack RecordID and link
		/// properties, so those lookups return null for it instead of throwing.
		/// </summary>
		private bool isListHolder = false;
		private ObjectSqlDbPersistence m_parent = null;
		/// <summary>
		/// Name of the parent's property that holds this object. It is used to look up an
		/// OverrideTableName on that property and is passed as the last argument to the conditional
		/// load check.
		/// </summary>
		private string parentPropertyName = "";
		/// <summary>
		/// Which matching row the next list item should read. LoadSubObjects raises it after each
		/// loaded item and resets it to 0 afterwards, and children read it through
		/// Parent.listHolderIndex.
		/// </summary>
		private int listHolderIndex;
		/// <summary>
		/// When empty, connections use a connection string read from the named config entry
		/// instead.
		/// </summary>
		private string m_overrideConnectionString = "";
		/// <summary>
		/// Every property with a storage attribute, parallel by index with
		/// persistablePropertyStorageAttributes; many loops here walk the two lists with one shared
		/// index.
		/// </summary>
		private List<PropertyInfo> persistablePropertyInfos = new List<PropertyInfo>();
		private List<PropertyStorageAttribute> persistablePropertyStorageAttributes = new List<PropertyStorageAttribute>();
		/// <summary>
		/// Property named OVERRIDETABLENAME in any case. A non-empty value replaces the table name.
		/// </summary>
		private PropertyInfo overrideTableNamePropertyInfo = null;
		/// <summary>
		/// Three-state cache for CanEncrypt: -1 not checked yet, 0 false, 1 true.
		/// </summary>
		private int m_canEncrypt = -1;
		private bool m_allowLoadSubObjects = true;
		private bool m_allowSaveSubObjects = true;
		/// <summary>
		/// Optional callback. Returning false stops LoadObject from loading the sub-objects of the
		/// object passed to it.
		/// </summary>
		public ConditionalAllowLoadSubObjects OnConditionalAllowLoadSubObjects;
		/// <summary>
		/// True when some saveable property has DBDataType Variant. Both save paths call
		/// SaveSubObjects only when this is set.
		/// </summary>
		private bool hasSubObjects;
		/// <summary>
		/// When false, LoadObject only reports whether a matching row exists and sets no
		/// properties; SaveSubObjects uses this to probe rows.
		/// </summary>
		private bool autoLoadProperties = true;
		private bool m_checkNeedToRestructureOnSave = true;
		/// <summary>
		/// TypeDescriptor view of the object's properties, used for getting and setting values and
		/// for reading attributes by property name.
		/// </summary>
		private PropertyDescriptorCollection propertyDescriptors;
		/// <summary>
		/// Dataset fetched by one list item. The parent keeps it so the next sibling reads from the
		/// same rows instead of querying again.
		/// </summary>
		private DataSet PreLoadedListItemsDataSet;
		/// <summary>
		/// Link property found by GetRecordLinkPropertyInfo, kept so the search runs once per
		/// instance.
		/// </summary>
		private PropertyDescriptor m_recordLinkPropertyInfo;
		private object m_objectToPersist;
		/// <summary>
		/// Optional preloaded tables, one per table name. LoadObject and GetObjectCountFromDatabase
		/// consult it before querying.
		/// </summary>
		private DataSet m_cachedRecords;

		#endregion //private member variables

		#region Properties

		//--------------------PROPERTIES--------------

		public bool AllowSaveSubObjects
		{
			get { return m_allowSaveSubObjects; }
			set { m_allowSaveSubObjects = value; }
		}
		public bool AllowLoadSubObjects
		{
			get { return m_allowLoadSubObjects; }
			set { m_allowLoadSubObjects = value; }
		}
		public string NewFieldsWarning
		{
			get { return m_newFieldsWarning; }
			set { m_newFieldsWarning = value; }
		}

		public ObjectSqlDbPersistence Parent
		{
			get
			{
				return m_parent;
			}
			set
			{
				m_parent = value;
			}
		}
		
		public string OverrideConnectionString
		{
			get
			{
				return m_overrideConnectionString;
			}
			set
			{
				m_overrideConnectionString = value;
			}
		}

		/// <summary>
		/// Shared with every child instance through the constructors, so one cache serves the whole
		/// object tree.
		/// </summary>
		public DataSet CachedRecords
		{
			get
			{
				return m_cachedRecords;
			}
			set
			{
				m_cachedRecords = value;
			}
		}

        /// <summary>
        /// Copied onto children by SaveSubObjects, so turning it off on the root skips the schema
        /// check for the whole save.
        /// </summary>
        public bool CheckNeedToRestructureOnSave
		{
			get
			{
				return m_checkNeedToRestructureOnSave;
			}
			set
			{
				m_checkNeedToRestructureOnSave = value;
			}
		}


        #endregion //properties


        #region Public Methods

		/// <summary>
		/// Finds a property named RecordID, ignoring case. It needs propertyDescriptors, which only
		/// InitializeReflectionData fills. List holders get null; other types throw.
		/// </summary>
		public virtual PropertyDescriptor GetRecordIDPropertyInfo()
		{
		    PropertyDescriptor ret = propertyDescriptors.Find("RecordID", true);
            
            if (ret != null)
				return ret;

			if (isListHolder == false)
				throw new PRISATRODatabaseException("A class marked with the ClassStorageAttribute must have a RecordID int field marked with the PropertyStorageAttribute. '" + ObjectToPersist.GetType().ToString() + "'");
			else
				return null;
		}


		/// <summary>
		/// Works on any object, not just this instance's: it reads RecordID through TypeDescriptor
		/// and returns InvalidNum when that property is absent, with InvalidNum also passed as the
		/// conversion fallback.
		/// </summary>
		protected static int GetRecordIDForObject(object target)
		{
			PropertyDescriptorCollection allProperties = TypeDescriptor.GetProperties(target);

			PropertyDescriptor propDescRecordID = allProperties.Find("RecordID", true);
			if (propDescRecordID != null)
				return PRISATROConvert.ToInt32(propDescRecordID.GetValue(target), PRISATROConstants.InvalidNum);

			return PRISATROConstants.InvalidNum;
		}

		/// <summary>
		/// RecordID is cached in m_recordID. The value -2 means it has not been read yet. After the
		/// first get, the cached value is returned even if the object's property changes by other
		/// means.
		/// </summary>
		public virtual int RecordID
		{
			get
			{
				if (m_recordID == -2)
				{
					PropertyDescriptor p = GetRecordIDPropertyInfo();
					if (p != null)
						m_recordID = (int)p.GetValue(ObjectToPersist);
					else
						m_recordID = PRISATROConstants.InvalidNum;
				}
				return m_recordID;
			}
			set
			{
				// The cache is updated first and then the object, so the two agree after a set. A
				// list holder with no RecordID property keeps only the cached value.
				m_recordID = value; //cache the record id
                
                PropertyDescriptor p = GetRecordIDPropertyInfo();
				if (p != null)
					p.SetValue(ObjectToPersist, value);
				else if (isListHolder == false)
					throw new PRISATRODatabaseException("A class marked with the ClassStorageAttribute must have a RecordID int field marked with the PropertyStorageAttribute. '" + ObjectToPersist.GetType().ToString() + "'");
			}
		}

		/// <summary>
		/// Reads the link column value, such as the parent's id that a child row points to, from
		/// the property found by GetRecordLinkPropertyInfo.
		/// </summary>
		public virtual int GetRecordLinkID()
		{
			return (int)GetRecordLinkPropertyInfo().GetValue(ObjectToPersist);
		}

        /// <summary>
        /// Loads the rows whose RecordID is in the given list into CachedRecords under dbTableName.
        /// Each entry must be a string that parses as an int, so {"4","7"} becomes "in (4,7)".
        /// Every exception is swallowed, including one raised when a table with that name is
        /// already cached, so a failed call leaves the cache unchanged.
        /// </summary>
        public virtual void CacheList(List<object> objects, string dbTableName)
        {
            PRISATRODatabase dbObj = CreatePRISATRODatabaseObject("ModifyConnectionString");
            try
            {
                if (!string.IsNullOrEmpty(dbTableName) && objects != null && objects.Count > 0)
                {
                    string inClause = string.Empty;
                    objects.ForEach(x => inClause += int.Parse((string)x) + ",");
                    // Removes the trailing comma, so "4,7," becomes "4,7".
                    inClause = inClause.Substring(0, inClause.Length - 1);
                    DataSet ds = dbObj.ExecSqlStatementDataSet(string.Format("Select * from {0} where recordID in ({1})", dbTableName, inClause));

                    // The static lock serialises changes to CachedRecords, which may be the same
                    // DataSet for many instances.
                    lock(cacheLock)
                    {
                        if (CachedRecords == null)
                            CachedRecords = new DataSet();

                        // A copy is made because a DataTable can belong to only one DataSet. The
                        // key RecordID plus RecordLinkID requires both columns to be in the
                        // result.
                        DataTable dt = ds.Tables[0].Copy();
                        dt.TableName = dbTableName;
                        dt.PrimaryKey = new DataColumn[]{dt.Columns[dt.Columns.IndexOf("RecordID")],
                                                         dt.Columns[dt.Columns.IndexOf("RecordLinkID")]};

                        CachedRecords.Tables.Add(dt);
                    }
                    
                }
            }
            catch
            {

            }
            finally
            {
                dbObj.CloseConnection();
            }

        }
        
		/// <summary>
		/// Looks for the storage property whose ForeignKeyClassType matches the parent's object or,
		/// when the parent is a list holder, the grandparent's object. That property is the column
		/// linking child rows to their owner. Without a parent nothing matches, so non-list-holders
		/// throw and list holders get null.
		/// </summary>
		public virtual PropertyDescriptor GetRecordLinkPropertyInfo()
		{
			//the link property is cached after it has been found once.
			if (m_recordLinkPropertyInfo == null)
			{
				PropertyStorageAttribute propStorageAtt;

			    foreach (PropertyDescriptor recordLinkProperty in propertyDescriptors)
			    {
			        propStorageAtt = recordLinkProperty.Attributes[typeof(PropertyStorageAttribute)] as PropertyStorageAttribute;
			        if (propStorageAtt != null)
			        {
			            if (propStorageAtt.ForeignKeyClassType != null)
                        {
                            if (Parent != null)
                            {
                                // For a list-holder parent, Parent.Parent is dereferenced, so a
                                // list holder must itself have a parent here.
                                if (Parent.isListHolder && (propStorageAtt.ForeignKeyClassType.IsInstanceOfType(Parent.Parent.ObjectToPersist)
                                                           || propStorageAtt.ForeignKeyClassType.IsInstanceOfType(Parent.ObjectToPersist)))
                                {
                                    m_recordLinkPropertyInfo = recordLinkProperty;
                                    return recordLinkProperty;
                                }
                                if (propStorageAtt.ForeignKeyClassType.IsInstanceOfType(Parent.ObjectToPersist))
                                {
                                    m_recordLinkPropertyInfo = recordLinkProperty;
                                    return recordLinkProperty;
                                }

                            }
                        }
			        }
			    }

			    string errorMessage;
				if(isListHolder == false)
				{
					errorMessage = "Cannot load a sub-object that doesn't have a link property that matches up to the parent class. " + ObjectToPersist.GetType().Name + ".";
					if(Parent != null)
						if(Parent.ObjectToPersist != null)
							errorMessage += " Parent class: " + Parent.ObjectToPersist.GetType().Name;

					throw new PRISATRODatabaseException(errorMessage);
				}
				else
					return null;
			}
			else
				return m_recordLinkPropertyInfo;
		}

		/// <summary>
		/// Finds the first public method named PreSave, in any case, in GetMethods order.
		/// SaveObject invokes it with no arguments, so it must take none. The lookup runs again on
		/// every access.
		/// </summary>
		public virtual MethodInfo ObjectPreSaveMethod
		{
			get
			{
				Type objType = ObjectToPersist.GetType();
				MethodInfo[] methodInfos = objType.GetMethods();
				foreach(MethodInfo m in methodInfos)
					if(m.Name.ToUpper() == "PRESAVE")
						return m;

				return null;
			}
		}

		/// <summary>
		/// Same search for PostLoad. LoadObject invokes it after every load attempt, whether or not
		/// a row was found.
		/// </summary>
		public virtual MethodInfo ObjectPostLoadMethod
		{
			get
			{
				Type objType = ObjectToPersist.GetType();
				MethodInfo[] methodInfos = objType.GetMethods();
				foreach(MethodInfo m in methodInfos)
					if(m.Name.ToUpper() == "POSTLOAD")
						return m;

				return null;
			}
		}

		/// <summary>
		/// Method that LoadObject calls for each candidate row, passing the string values of the
		/// columns named by ObjectConditionalLoadFieldName and then the parent property name. It
		/// must return bool.
		/// </summary>
		public virtual MethodInfo ObjectConditionalLoadCheck
		{
			get
			{
				Type objType = ObjectToPersist.GetType();
				MethodInfo[] methodInfos = objType.GetMethods();
				foreach(MethodInfo m in methodInfos)
					if(m.Name.ToUpper() == "CONDITIONALLOADCHECK")
						return m;

				return null;
			}
		}

		/// <summary>
		/// Invokes the object's CONDITIONALLOADFIELDNAME method and splits its result on commas, so
		/// "Type,Status" gives two column names. Nothing is trimmed, so "Type, Status" gives a
		/// second name of " Status".
		/// </summary>
		public virtual string[] ObjectConditionalLoadFieldName
		{
			get
			{
				Type objType = ObjectToPersist.GetType();
				MethodInfo[] methodInfos = objType.GetMethods();
				foreach(MethodInfo m in methodInfos)
					if(m.Name.ToUpper() == "CONDITIONALLOADFIELDNAME")
						return ((string)m.Invoke(ObjectToPersist, null)).Split(new char[]{','});

				return null;
			}
		}
		
		#endregion


		#region Constructors

		/// <summary>
		/// None of the constructors runs reflection. InitializeReflectionData runs later, inside
		/// SaveObject, LoadObject, DeleteObject and the restructure methods.
		/// </summary>
		public ObjectSqlDbPersistence(object aObjectToPersist, ObjectSqlDbPersistence parentSaver, string parentPropertyName, DataSet CachedDataSet = null)
		{
			this.ObjectToPersist = aObjectToPersist;
			this.Parent = parentSaver;
			CachedRecords = CachedDataSet;
			this.parentPropertyName = parentPropertyName;
		}
       
        /// <summary>
        /// Without a parent property name, the override-table lookup on the parent's property is
        /// skipped.
        /// </summary>
        public ObjectSqlDbPersistence(object aObjectToPersist, ObjectSqlDbPersistence parentSaver, DataSet CachedDataSet = null)
        {
            this.ObjectToPersist = aObjectToPersist;
            CachedRecords = CachedDataSet;
            this.Parent = parentSaver;
        }

        /// <summary>
        /// Root instance: with no parent, CanEncrypt queries the server and
        /// GetRecordLinkPropertyInfo finds no link.
        /// </summary>
        public ObjectSqlDbPersistence(object aObjectToPersist, DataSet CachedDataSet = null)
        {
            this.ObjectToPersist = aObjectToPersist;
            CachedRecords = CachedDataSet;
           
        }
        #endregion

        #region Private Methods


        /// <summary>
        /// Appends a timestamped line to osdbpdebug.txt in the web application's physical root. It
        /// does nothing outside an HTTP request, and any I/O error is ignored.
        /// </summary>
        protected static void WriteToDebugFile(string lineToWrite)
		{
			try
			{
				if(HttpContext.Current != null)
				{
					TextWriter tw;
					if(File.Exists(HttpContext.Current.Request.PhysicalApplicationPath + "\\osdbpdebug.txt"))
						tw = File.AppendText(HttpContext.Current.Request.PhysicalApplicationPath + "\\osdbpdebug.txt");
					else
						tw = File.CreateText(HttpContext.Current.Request.PhysicalApplicationPath + "\\osdbpdebug.txt");
					try
					{
						tw.WriteLine("(" + DateTime.Now.ToString("MM/dd/yyyy HH:mm:ss") + "." + DateTime.Now.Millisecond.ToString().PadLeft(3, '0') + ") " + lineToWrite);
						tw.Flush();
					}
					finally
					{
						tw.Close();
					}
				}
			}
			catch
			{
				//who cares
			}
		}

        #region Reflection

		protected void InitializeReflectionData()
		{
			// The parameterless form reads current property values, which saving and restructuring
			// need.
			InitializeReflectionData(true);
		}

		/// <summary>
		/// With cachePropertyValues false and an earlier instance of the same type cached, this
		/// copies that instance's metadata and only works out the table name again, which is cheap
		/// enough for loads. Otherwise it reflects in full and captures property values for saving.
		/// The first instance reflected for a type is added to the static cache.
		/// </summary>
		protected void InitializeReflectionData(bool cachePropertyValues)
		{
			List<ObjectSqlDbPersistence> cachedObjects = cachedInitializedPersistenceObjects.FindAll(new Predicate<ObjectSqlDbPersistence>(delegate(ObjectSqlDbPersistence cachedPersist) { 
				// Cached entries are matched by full type name string.
				return cachedPersist.ObjectToPersist.GetType().ToString().Equals(this.ObjectToPersist.GetType().ToString()); }));

			if(!cachePropertyValues)
			{
				//found a cached one
                if (cachedObjects.Count != 0)
                {
                    // Only set it if we got a cacheObject
                    ObjectSqlDbPersistence cachedObject = cachedObjects[0];
                    // These lists are assigned by reference, so this instance and the cached one
                    // hold the same List objects, and a later full pass on either clears both.
                    this.fieldNames = cachedObject.fieldNames;
                    this.persistablePropertyInfos = cachedObject.persistablePropertyInfos;
                    this.persistablePropertyStorageAttributes = cachedObject.persistablePropertyStorageAttributes;
                    this.objectType = cachedObject.objectType;
                    this.fieldNamesString = cachedObject.fieldNamesString;
                    this.classAttributes = cachedObject.classAttributes;
                    this.isListHolder = cachedObject.isListHolder;
                    this.allPropertyInfos = cachedObject.allPropertyInfos;
                    this.propertyDescriptors = cachedObject.propertyDescriptors;
                    this.hasSubObjects = cachedObject.hasSubObjects;
                    m_recordLinkPropertyInfo = cachedObject.m_recordLinkPropertyInfo;
                    this.overrideTableNamePropertyInfo = cachedObject.overrideTableNamePropertyInfo;
                    //for the list item types, we need to reset the table name just in case.
                    this.tableName = cachedObject.tableName;

                    string overrideTableName = string.Empty;
                    if (this.Parent != null)
                    {
                        if (!string.IsNullOrEmpty(this.parentPropertyName))
                        {
                            PropertyDescriptor propDesc = this.Parent.propertyDescriptors.Find(parentPropertyName, false);
                            if (propDesc != null)
                            {
                                PropertyStorageAttribute propStorageAtt = propDesc.Attributes[typeof(PropertyStorageAttribute)] as PropertyStorageAttribute;

                                if (propStorageAtt != null && !string.IsNullOrEmpty(propStorageAtt.OverrideTableName))
                                    tableName = propStorageAtt.OverrideTableName;
                            }
                        }
                    }
                    if (this.overrideTableNamePropertyInfo != null)
                    {
                        if (this.overrideTableNamePropertyInfo.GetValue(ObjectToPersist, null) != null)
                            overrideTableName = this.overrideTableNamePropertyInfo.GetValue(ObjectToPersist, null).ToString();
                    }
                    if (!string.IsNullOrEmpty(overrideTableName))
                        this.tableName = overrideTableName;

                    return;
                }
			}

			//no cached object or did a full reflection
			this.fieldNames.Clear();
			this.fieldValues.Clear();
			this.encryptedFields.Clear();
			this.persistablePropertyInfos.Clear();
			this.persistablePropertyStorageAttributes.Clear();
			this.objectType = this.ObjectToPersist.GetType();
			this.overrideTableNamePropertyInfo = null;

			fieldNamesString = "";
			fieldValuesString = "";
			fieldEqualsValuesString = "";

			//is there a class attribute?
			classAttributes = objectType.GetCustomAttributes(typeof(ClassStorageAttribute), true);
			
			if(classAttributes.Length > 0)
			{
				// If several ClassStorageAttribute instances are present, the last one supplies
				// the table name and the list-holder flag.
				foreach(ClassStorageAttribute storageClassAtt in classAttributes)
				{
					tableName = storageClassAtt.TableName;
					isListHolder = storageClassAtt.IsListHolder;
				}
				if(Parent != null)
				{
					if(!string.IsNullOrEmpty(this.parentPropertyName))
					{
						PropertyDescriptor propDesc = Parent.propertyDescriptors.Find(parentPropertyName, false);
						if(propDesc != null)
						{
							PropertyStorageAttribute propStorageAtt = propDesc.Attributes[typeof(PropertyStorageAttribute)] as PropertyStorageAttribute;
							if(propStorageAtt != null && !string.IsNullOrEmpty(propStorageAtt.OverrideTableName))
								tableName = propStorageAtt.OverrideTableName;
						}
					}
				}


				// Non-public and static properties are included. They are only persisted if they
				// carry the attribute.
				allPropertyInfos = objectType.GetProperties(BindingFlags.Public | BindingFlags.NonPublic
					| BindingFlags.Instance | BindingFlags.Static);
				propertyDescriptors = TypeDescriptor.GetProperties(ObjectToPersist);

				foreach(PropertyInfo info in allPropertyInfos)
				{
					string overrideTableName = "";
					// The override is read on the matching iteration and applied right away, so it
					// beats the parent-property override set above.
					if(info.Name.ToUpper() == "OVERRIDETABLENAME")
					{
						overrideTableNamePropertyInfo = info;
						if(info.GetValue(ObjectToPersist, null) != null)
							overrideTableName = info.GetValue(ObjectToPersist, null).ToString();
					}
					//overrride the table name if they have specified an alternate table name in their property methods
					if(!string.IsNullOrEmpty(overrideTableName))
						tableName = overrideTableName;

					PropertyDescriptor propDesc = propertyDescriptors.Find(info.Name, false);
                    
                    PropertyStorageAttribute propStorageAtt = null;
                    // The attribute is looked up through TypeDescriptor first and then through
                    // reflection on the PropertyInfo, so either source marks a property as
                    // persistable.
                    if (propDesc != null)
                        /*retained for backward compatibility */
                        propStorageAtt = propDesc.Attributes[typeof(PropertyStorageAttribute)] as PropertyStorageAttribute;
                    
                    if (propStorageAtt == null)
                    {
                        // Use reflection
                        object[] attributes = info.GetCustomAttributes(typeof (PropertyStorageAttribute), true);
                        if (attributes.Length > 0)
                            propStorageAtt = attributes[0] as PropertyStorageAttribute;
                    }

					if(propStorageAtt != null)
					{
						// A saveable Variant property is a sub-object or list. This flag enables
						// SaveSubObjects.
						if(propStorageAtt.IsSaveable && propStorageAtt.DBDataType == System.Data.SqlDbType.Variant)
							hasSubObjects = true;

						this.persistablePropertyInfos.Add(info);
						this.persistablePropertyStorageAttributes.Add(propStorageAtt);

						// Only plain saveable columns become SQL fields. Lists and sub-objects are
						// kept in the persistable lists for the recursive methods.
						if(propStorageAtt.IsSaveable && propStorageAtt.DBDataType != System.Data.SqlDbType.Variant && propStorageAtt.IsArrayList == false)
						{
							fieldNames.Add(info.Name);

							if(cachePropertyValues)
							{
								object propVal = propDesc.GetValue(ObjectToPersist);
                                
								// For BaseStoredRecord objects, an OriginalSaveDate still equal to
								// either invalid-date constant is replaced with the current time,
								// so the first save stamps it.
								if (ObjectToPersist is BaseStoredRecord) if (info.Name.ToUpper() == "ORIGINALSAVEDATE") if ((DateTime)propVal == PRISATROConstants.InvalidDate || (DateTime)propVal == PRISATROConstants.InvalidWindowsDate) propVal = DateTime.Now;
								// Every DateTime passes through SQLFixDate before it becomes a
								// parameter.
								if (propVal is DateTime) propVal = PRISATROConvert.SQLFixDate((DateTime)propVal);

								// Encrypted values are cut to Size and sent as strings; the
								// parameter is later typed VarChar. With Size 10, "abcdefghijkl"
								// becomes "abcdefghij".
								if (propStorageAtt.IsEncrypted && CanEncrypt())
								{
									encryptedFields.Add(info.Name);
									if (propVal != null && propVal.ToString().Length > propStorageAtt.Size) propVal = ((string)propVal).Substring(0, propStorageAtt.Size);
									if (propVal != null) propVal = propVal.ToString();
								}

								// Enums are stored as text. If a constant holder is given, its
								// static string[] field is indexed by the enum's int value, so
								// value 2 stores enumHolders[2]. Otherwise the enum member name is
								// stored.
								if (propStorageAtt.EnumerationType != null)
								{
									if (!string.IsNullOrEmpty(propStorageAtt.EnumerationValues) && propStorageAtt.EnumerationConstHolderType != null)
									{
										Type enumConstType = propStorageAtt.EnumerationConstHolderType;
										FieldInfo fieldInfo = enumConstType.GetField(propStorageAtt.EnumerationValues);
										string[] enumHolders = (string[])fieldInfo.GetValue(null);
										propVal = enumHolders[(int)propVal];
									}
									else
										propVal = System.Enum.GetName(propStorageAtt.EnumerationType, propVal);
								}
								// Other strings are also cut to Size, except for Text and
								// UniqueIdentifier columns and values already handled by the
								// encryption branch.
								if(propVal is string && propStorageAtt.DBDataType != System.Data.SqlDbType.Text && propStorageAtt.DBDataType != System.Data.SqlDbType.UniqueIdentifier
									&& (propStorageAtt.IsEncrypted == false || CanEncrypt() == false))
                                {
									if (propVal != null && propVal.ToString().Length > propStorageAtt.Size) propVal = ((string)propVal).Substring(0, propStorageAtt.Size);
								}
                                
								// A blank string for a UniqueIdentifier column becomes NULL,
								// because an empty string cannot be converted to a GUID.
								if(propVal is string && propStorageAtt.DBDataType == System.Data.SqlDbType.UniqueIdentifier && string.IsNullOrEmpty(propVal.ToString().Trim()))
									fieldValues.Add(System.DBNull.Value);
								else if(propVal == null)
									fieldValues.Add(System.DBNull.Value);
								else
									fieldValues.Add(propVal);
							}
						}
					}
				}

				//build the string of field names
				for(int i = 0;i < fieldNames.Count;i++)
				{
					fieldNamesString += fieldNames[i];
					if(i < fieldNames.Count - 1)
						fieldNamesString += ",";
				}

				//build the string of field values
				for(int i = 0;i < fieldNames.Count;i++)
				{
					//put the key word encryptbykey in the call for encrypted values
					if(encryptedFields.Contains(fieldNames[i]))
						fieldValuesString += "ENCRYPTBYKEY(KEY_GUID('PasswordFieldSymmetricKey'), @" + fieldNames[i] + ")";
					else
						fieldValuesString += "@" + fieldNames[i];
					if(i < fieldNames.Count - 1)
						fieldValuesString += ",";
				}
			}

			// Only the full pass reaches this check, because the cached path returns earlier.
			if(string.IsNullOrEmpty(tableName.Trim()))
			{
				string errorMessage = "Class " + ObjectToPersist.GetType().Name + " cannot be persisted; it does not have an associated table name.";
				if(Parent != null)
					if(Parent.ObjectToPersist != null)
						errorMessage += " Parent class: " + Parent.ObjectToPersist.GetType().Name;

				throw new PRISATRODatabaseException(errorMessage);
			}

            // Only the first instance for a type is registered, and later instances of that type
            // copy metadata from it.
            if (cachedObjects.Count == 0)
                cachedInitializedPersistenceObjects.Add(this);
        }

		/// <summary>
		/// Uses OverrideConnectionString when set; otherwise the connection string comes from the
		/// named config entry. Data work uses "ModifyConnectionString" and schema work uses
		/// "RestructureConnectionString".
		/// </summary>
		protected PRISATRODatabase CreatePRISATRODatabaseObject(string webConfigEntry)
		{
			PRISATRODatabase db = new PRISATRODatabase(OverrideConnectionString);
			if(string.IsNullOrEmpty(OverrideConnectionString))
			{
				// Default
				db.ConnectionString = PRISATRODatabase.GetConnectionStringFromWebConfig(webConfigEntry);
				db.Connection.ConnectionString = db.ConnectionString;
			}
				
			return db;
		}
#endregion //reflection
		#endregion

		#region Public Methods

		#region SAVING

		/// <summary>
		/// Inserts the plain fields with parameters, reads the new identity and stores it in
		/// RecordID before SaveSubObjects runs, so that children link to the new row. The insert
		/// and the sub-object saves run inside one transaction on this connection. With no plain
		/// fields, only the sub-objects are saved, and no row or transaction is created.
		/// </summary>
		public void SaveObjectAsNew()
		{
			bool encryptionClauseNeeded = false;
			string encryptionClauseOpen = "OPEN SYMMETRIC KEY PasswordFieldSymmetricKey DECRYPTION BY CERTIFICATE PasswordFieldCertificate; ";
			string encryptionClauseClose = "CLOSE SYMMETRIC KEY PasswordFieldSymmetricKey;";

			if(fieldNames.Count > 0)
			{
				for(int i = 0;i < fieldNames.Count;i++)
					if(encryptedFields.Contains(fieldNames[i]))
					{
						encryptionClauseNeeded = true;
						break;
					}

				if(encryptionClauseNeeded == false)
				{

					//variation for no encrypted fields
					sqlStatement = string.Format("INSERT INTO {0} ({1}) VALUES ({2})"
						, this.tableName, this.fieldNamesString, this.fieldValuesString);
					// SELECT @@IDENTITY returns the id the insert generated. The reader loop keeps
					// the last value it reads.
					sqlStatement += " SELECT @@IDENTITY";
				}
				else
				{
					//variation for encrypted fields
					//http://msdn.microsoft.com/en-us/library/bb510663.aspx
					sqlStatement = string.Format(encryptionClauseOpen + " INSERT INTO {0} ({1}) VALUES ({2}) " + encryptionClauseClose
						, this.tableName, this.fieldNamesString, this.fieldValuesString);
					sqlStatement += " SELECT @@IDENTITY";
				}

				PRISATRODatabase dbObj = CreatePRISATRODatabaseObject("ModifyConnectionString");
				SqlCommand insSqlCmd = new SqlCommand(sqlStatement, dbObj.Connection);
				// Parameters are bound by index, which relies on fieldNames and fieldValues having
				// been filled in the same order.
				for(int i = 0;i < fieldValues.Count;i++)
				{
					SqlParameter insParam = new SqlParameter("@" + fieldNames[i], fieldValues[i]);
					if(encryptedFields.Contains(fieldNames[i]))
						insParam.SqlDbType = SqlDbType.VarChar;
					insSqlCmd.Parameters.Add(insParam);
				}
				dbObj.Connection.Open();
				SqlTransaction trans = dbObj.Connection.BeginTransaction();
				try
				{
					insSqlCmd.Transaction = trans;

					SqlDataReader dr = insSqlCmd.ExecuteReader();
					while(dr.Read())
					{
						// The RecordID setter writes to both the cache and the object, so the id
						// is visible to the caller and to SetSubObjectRecordLinkIds.
						RecordID = int.Parse(dr.GetValue(0).ToString());
					}
					dr.Close();
					if(hasSubObjects && m_allowSaveSubObjects)
						SaveSubObjects();
					trans.Commit();
				}
				catch(Exception ex)
				{
					// The failure is rethrown with the table name in front of the message and the
					// original as the inner exception.
					trans.Rollback();
					throw new PRISATRODatabaseException(this.tableName + "::" + ex.Message, ex);
				}
				finally
				{
					dbObj.CloseConnection();
				}
			}
			else
			{
				if(hasSubObjects && m_allowSaveSubObjects)
					SaveSubObjects();
			}
		}

		/// <summary>
		/// For each loadable Variant property, sets every storage property on the child, or on each
		/// list item, whose ForeignKeyClassType matches this object to this RecordID. List items
		/// can instead receive the parent's RecordID. This must run after the insert, once RecordID
		/// is known.
		/// </summary>
		protected void SetSubObjectRecordLinkIds()
		{
			for(int i = 0;i < persistablePropertyStorageAttributes.Count;i++)
			{
				PropertyStorageAttribute propStorageAtt = persistablePropertyStorageAttributes[i];
				if(propStorageAtt.IsLoadable)
				{
					if(propStorageAtt.DBDataType == System.Data.SqlDbType.Variant)
					{
						if(propStorageAtt.IsArrayList == false)
						{
							object subObj = propertyDescriptors[persistablePropertyInfos[i].Name].GetValue(ObjectToPersist);
							if(subObj != null)
							{
								PropertyDescriptorCollection pc = TypeDescriptor.GetProperties(subObj);

								foreach(PropertyDescriptor pd in pc)
								{
									PropertyStorageAttribute prop_storage_att = pd.Attributes[typeof(PropertyStorageAttribute)] as PropertyStorageAttribute;
									if(prop_storage_att != null)
									{
										// Every matching property is set, not just the first, so a
										// child with two links to this type gets the same id in
										// both.
										if(prop_storage_att.ForeignKeyClassType != null && prop_storage_att.ForeignKeyClassType.IsInstanceOfType(ObjectToPersist))
										{
											pd.SetValue(subObj, this.RecordID);
										}
									}
								}
							}
						}
						else
						{
							PropertyDescriptor propDesc = propertyDescriptors[persistablePropertyInfos[i].Name];
							if(propDesc != null)
							{
								object objArrList = propDesc.GetValue(ObjectToPersist);
								IList aList = objArrList as IList;
							

			
								foreach(object subObj in aList)
								{
									PropertyDescriptorCollection pc = TypeDescriptor.GetProperties(subObj);

									foreach(PropertyDescriptor pd in pc)
									{
										PropertyStorageAttribute prop_storage_att = pd.Attributes[typeof(PropertyStorageAttribute)] as PropertyStorageAttribute;
										if(prop_storage_att != null)
										{
											if(prop_storage_att.ForeignKeyClassType != null && prop_storage_att.ForeignKeyClassType.IsInstanceOfType(ObjectToPersist))
											{
												pd.SetValue(subObj, this.RecordID);
											}
											else if(prop_storage_att.ForeignKeyClassType != null && this.Parent != null && prop_storage_att.ForeignKeyClassType.IsInstanceOfType(this.Parent.ObjectToPersist))
											{
												pd.SetValue(subObj, this.Parent.RecordID);
											}
										}
									}
								}
							}
						}
						
					}
				}
			}
		}

		/// <summary>
		/// Saves each Variant property through a child instance. Single sub-objects are saved with
		/// SaveObject. For lists, rows already in the database whose RecordID matches no current
		/// item are deleted, and then every item is saved, which inserts or updates each according
		/// to its RecordID.
		/// </summary>
		protected void SaveSubObjects()
		{
			SetSubObjectRecordLinkIds();

			for(int i = 0;i < persistablePropertyStorageAttributes.Count;i++)
			{
				PropertyStorageAttribute propStorageAtt = persistablePropertyStorageAttributes[i];
				if(propStorageAtt.DBDataType == System.Data.SqlDbType.Variant)
				{
					object subObj = persistablePropertyInfos[i].GetValue(ObjectToPersist, null);
					
					if(propStorageAtt.IsArrayList == false)
					{
						if(subObj != null)
						{
                            ObjectSqlDbPersistence persist = new ObjectSqlDbPersistence(subObj, this, persistablePropertyInfos[i].Name, CachedRecords);
							persist.OverrideConnectionString = this.OverrideConnectionString;
							persist.m_checkNeedToRestructureOnSave = this.m_checkNeedToRestructureOnSave;
							persist.SaveObject();
						}
					}
					else
					{
						// Any list property name other than Items becomes this instance's
						// parentPropertyName. Items keeps the name this instance got from its own
						// parent.
						string propertyName = persistablePropertyInfos[i].Name;
						if(!string.IsNullOrEmpty(propertyName))
							if(propertyName.Equals("Items", StringComparison.OrdinalIgnoreCase) == false)
								this.parentPropertyName = propertyName;

						IList aList = (IList)subObj;

						//if this subobject currently exists in the database, 
						//delete those items from the database that are NOT in the subobject (cause they have been dereferenced by the app using this).
						int curObjRecordId = this.OriginalRecordID;
						if(Parent != null)
							curObjRecordId = Parent.OriginalRecordID;

						if(curObjRecordId != PRISATROConstants.InvalidNum)
						{
							// A blank template item is used to build the load-by-link SQL and,
							// later, the delete statements.
							object item = Activator.CreateInstance(propStorageAtt.ListItemType);
							ObjectSqlDbPersistence persist = new ObjectSqlDbPersistence(item, this, this.parentPropertyName, CachedRecords);
							persist.OverrideConnectionString = this.OverrideConnectionString;
							persist.InitializeReflectionData();

							// Items link to this record, or to the parent's record when this list
							// holder has no id.
							int recordLinkId = this.RecordID;
							if(recordLinkId == PRISATROConstants.InvalidNum && Parent != null)
								recordLinkId = Parent.RecordID;

							persist.GetRecordLinkPropertyInfo().SetValue(persist.ObjectToPersist, recordLinkId);
							string sql = persist.GetSqlToLoad(false);
							PRISATRODatabase dbObj = CreatePRISATRODatabaseObject("ModifyConnectionString");
							DataSet ds = dbObj.ExecSqlStatementDataSet(sql);
							
							ArrayList itemsInDatabase = new ArrayList();
							foreach(DataRow dr in ds.Tables[0].Rows)
							{
								object currentItem = Activator.CreateInstance(propStorageAtt.ListItemType);
								// Each row is probed with autoLoadProperties off. LoadObject then
								// only confirms that a row matches, including any conditional
								// check, and the ids of confirmed rows are collected.
								ObjectSqlDbPersistence currentPersist = new ObjectSqlDbPersistence(currentItem, this, this.parentPropertyName, CachedRecords);
								currentPersist.OverrideConnectionString = this.OverrideConnectionString;
								currentPersist.InitializeReflectionData();
								currentPersist.GetRecordLinkPropertyInfo().SetValue(currentPersist.ObjectToPersist, recordLinkId);
								currentPersist.RecordID = (int)dr[currentPersist.GetRecordIDPropertyInfo().Name];
								currentPersist.autoLoadProperties = false;
								if(currentPersist.LoadObject())
									itemsInDatabase.Add(currentPersist.RecordID);
							}
							
							// Each stored id is compared with every in-memory item. Ids with no
							// match are deleted through the template, so items removed from the
							// list disappear from the table.
							foreach(int recordId in itemsInDatabase)
							{
								bool found = false;
								foreach(object listItem in aList)
								{
									object extractedListItem = listItem;
									if(ObjectSqlDbPersistence.GetRecordIDForObject(extractedListItem) == recordId)
										found = true;
								}
								if(found == false)
								{
									// Both the object's property and the cached RecordID are set,
									// because GetSqlToDelete reads the cached value.
									persist.GetRecordIDPropertyInfo().SetValue(persist.ObjectToPersist, recordId);
									persist.RecordID = recordId;
									dbObj.ExecSqlStatement(persist.GetSqlToDelete());
								}
							}

							dbObj.CloseConnection();
						}
						//end deletion scheme

						if(subObj != null)
						{
							//save in database whatever is left (none of them or all of them)
							foreach(object listItem in aList)
							{
								object extractedListItem = listItem;

								// Each item gets its own instance with this one as parent, so its
								// link property resolves against this object.
								ObjectSqlDbPersistence persist = new ObjectSqlDbPersistence(extractedListItem, this, this.parentPropertyName, CachedRecords);
								persist.OverrideConnectionString = this.OverrideConnectionString;
								persist.m_checkNeedToRestructureOnSave = this.m_checkNeedToRestructureOnSave;
								persist.SaveObject();

							}
						}
					}
				}
			}
		}

		/// <summary>
		/// Asks each sub-object, and the first item of each list, whether its table needs columns.
		/// The || stops calling NeedToRestructure on later children once a true result is found.
		/// </summary>
		protected bool SubObjectNeedToRestructure()
		{
			bool propRet = false;
			for(int i = 0;i < persistablePropertyStorageAttributes.Count;i++)
			{
				PropertyStorageAttribute propStorageAtt = persistablePropertyStorageAttributes[i];
				if(propStorageAtt.DBDataType == System.Data.SqlDbType.Variant)
				{
					object subObj = persistablePropertyInfos[i].GetValue(ObjectToPersist, null);
                    if (subObj != null)
                    {
					
                        if (propStorageAtt.IsArrayList == false)
                        {
                            ObjectSqlDbPersistence persist = new ObjectSqlDbPersistence(subObj, this, persistablePropertyInfos[i].Name, CachedRecords);
                            persist.OverrideConnectionString = this.OverrideConnectionString;
                            propRet = propRet || persist.NeedToRestructure();
                        }
                        else
                        {
                            string propertyName = persistablePropertyInfos[i].Name;
                            if (!string.IsNullOrEmpty(propertyName))
                                if (propertyName.Equals("Items", StringComparison.OrdinalIgnoreCase) == false)
                                    this.parentPropertyName = propertyName;

                            IList aList = (IList)subObj;

                            //restructure first object in item array
                            bool itemCreated = false;
                            // An empty list gets a temporary item so the item type's table can
                            // still be checked. It is removed afterwards.
                            if (aList.Count == 0)
                            {
                                try
                                {
                                    // The true argument allows a non-public parameterless
                                    // constructor. When there is none, the error is rethrown with
                                    // the class name added.
                                    aList.Add(Activator.CreateInstance(propStorageAtt.ListItemType, true));
                                }
                                catch (MissingMethodException x)
                                {
                                    throw new MissingMethodException(x.Message + string.Format("::CLASS '{0}'", propStorageAtt.ListItemType.ToString()));
                                }
                                itemCreated = true;
                            }

                            object firstObj = aList[0];
                            ObjectSqlDbPersistence persist = new ObjectSqlDbPersistence(firstObj, this, this.parentPropertyName, CachedRecords);
                            persist.OverrideConnectionString = this.OverrideConnectionString;
                            propRet = propRet || persist.NeedToRestructure();

                            // Clear is only called when the list was empty before, so only the
                            // temporary item is removed.
                            if (itemCreated)
                                aList.Clear();
                        }
                    }
				}
			}
			return propRet;

		}

		/// <summary>
		/// Walks the same tree as SubObjectNeedToRestructure and calls RestructureDatabase on each
		/// single sub-object and on the first, or temporary, item of each list.
		/// </summary>
		protected void SubObjectRestructure()
		{
			for(int i = 0;i < persistablePropertyStorageAttributes.Count;i++)
			{
				PropertyStorageAttribute propStorageAtt = persistablePropertyStorageAttributes[i];
				if(propStorageAtt.DBDataType == System.Data.SqlDbType.Variant)
				{
					object subObj = persistablePropertyInfos[i].GetValue(ObjectToPersist, null);
					if(subObj != null)
					{
						if(propStorageAtt.IsArrayList == false)
						{
							ObjectSqlDbPersistence persist = new ObjectSqlDbPersistence(subObj, this, persistablePropertyInfos[i].Name, CachedRecords);
							persist.OverrideConnectionString = this.OverrideConnectionString;
							persist.RestructureDatabase();
						}
						else
						{
							string propertyName = persistablePropertyInfos[i].Name;
							if(!string.IsNullOrEmpty(propertyName))
								if(propertyName.Equals("Items", StringComparison.OrdinalIgnoreCase) == false)
									this.parentPropertyName = propertyName;

							IList aList = (IList)subObj;

							//restructure first object in item array
							bool itemCreated = false;
							if(aList.Count == 0)
							{
								aList.Add(Activator.CreateInstance(propStorageAtt.ListItemType, true));
								itemCreated = true;
							}

							object firstObj = aList[0];
							ObjectSqlDbPersistence persist = new ObjectSqlDbPersistence(firstObj, this, this.parentPropertyName, CachedRecords);
							persist.OverrideConnectionString = this.OverrideConnectionString;
							persist.RestructureDatabase();

							if(itemCreated)
								aList.Clear();
						}
						
					}
				}
			}

		}

		/// <summary>
		/// Builds the SET list, updates the row matched by the numeric RecordID and saves
		/// sub-objects inside the same transaction. Unlike the insert, a failure is rethrown as it
		/// is after the rollback.
		/// </summary>
		public void SaveObjectUpdate()
		{
			bool encryptionClauseNeeded = false;
			string encryptionClauseOpen = "OPEN SYMMETRIC KEY PasswordFieldSymmetricKey DECRYPTION BY CERTIFICATE PasswordFieldCertificate; ";
			string encryptionClauseClose = "CLOSE SYMMETRIC KEY PasswordFieldSymmetricKey;";
			if(fieldNames.Count > 0)
			{
				//build the string of field name/value pairs
				for(int i = 0;i < fieldNames.Count;i++)
				{
					//put the key word encryptbykey in the call for encrypted values
					if(encryptedFields.Contains(fieldNames[i]))
					{
						// Appends to the field-value string. SaveObject runs a full reflection
						// pass before each update, and that pass resets the string to empty.
						fieldEqualsValuesString += fieldNames[i] + "=ENCRYPTBYKEY(KEY_GUID('PasswordFieldSymmetricKey'), @" + fieldNames[i] + ")";
						encryptionClauseNeeded = true;
					}
					else
						fieldEqualsValuesString += fieldNames[i] + "=@" + fieldNames[i];
					if(i < fieldNames.Count - 1)
						fieldEqualsValuesString += ",";
				}

				if(encryptionClauseNeeded == false)
				{
					//variation for no encrypted fields
					sqlStatement = string.Format("UPDATE {0} SET {1} WHERE RecordID = {2}", this.tableName, this.fieldEqualsValuesString, this.RecordID);
				}
				else
				{
					//variation for encrypted fields
					//http://msdn.microsoft.com/en-us/library/bb510663.aspx
					sqlStatement = string.Format(encryptionClauseOpen + "UPDATE {0} SET {1} WHERE RecordID = {2}; " + encryptionClauseClose
						, this.tableName, this.fieldEqualsValuesString, this.RecordID);
				}
				PRISATRODatabase dbObj = CreatePRISATRODatabaseObject("ModifyConnectionString");
				SqlCommand updSqlCmd = new SqlCommand(sqlStatement, dbObj.Connection);
				for(int i = 0;i < fieldValues.Count;i++)
				{
					SqlParameter updParam = new SqlParameter("@" + fieldNames[i], fieldValues[i]);
					if(encryptedFields.Contains(fieldNames[i]))
						updParam.SqlDbType = SqlDbType.VarChar;
					updSqlCmd.Parameters.Add(updParam);
				}
				dbObj.Connection.Open();
				SqlTransaction trans = dbObj.Connection.BeginTransaction();

				try
				{
					updSqlCmd.Transaction = trans;
					// The update runs before SaveSubObjects, and both finish before the commit.
					updSqlCmd.ExecuteNonQuery();
					if(hasSubObjects && m_allowSaveSubObjects)
						SaveSubObjects();
					trans.Commit();
				}
				catch
				{
					trans.Rollback();
					throw;
				}
				finally
				{
					dbObj.CloseConnection();
				}
			}
			else
			{
				if(hasSubObjects && m_allowSaveSubObjects)
					SaveSubObjects();
			}

		}

		/// <summary>
		/// Returns whether or not the object's table(s) needs to be restructured.  (ie. The db is missing columns or tables.)
		/// </summary>
		/// <returns></returns>
		public bool NeedToRestructure()
		{
			// This runs a full reflection pass, so property values are read here as well.
			InitializeReflectionData();
			newFields.Clear();
			newFieldAttributes.Clear();
			m_newFieldsWarning = "";
			bool returnVal = false;


			PRISATRODatabase dbObj = CreatePRISATRODatabaseObject("RestructureConnectionString");

			// SELECT TOP 1 with FillSchema reads column definitions only; a missing table surfaces
			// as the logged and rethrown exception rather than as a restructure need.
			sqlStatement = string.Format("SELECT TOP 1 * FROM {0} (nolock)", tableName);
			
			SqlDataAdapter adapter = new SqlDataAdapter(sqlStatement, dbObj.Connection);
			DataSet dataSet = new DataSet();
			
			try
			{
				adapter.FillSchema(dataSet, SchemaType.Source);
			}
			catch (Exception e)
			{
				WebLogger.LogExceptionToDatabase(e, PRISATROConstants.InvalidNum, WebLogger.ExceptionHandledAt.Catch, ObjectToPersist.GetType().Name + ": " + sqlStatement);
				throw;
			}
			dbObj.CloseConnection();

			bool found;
			foreach(PropertyInfo info in persistablePropertyInfos)
			{
				found = false;
				foreach(DataColumn datCol in dataSet.Tables[0].Columns)
				{
                    // Columns are matched by name without regard to case.
                    if (datCol.ColumnName.Equals(info.Name, StringComparison.OrdinalIgnoreCase))
					{
						found = true;
						break;
					}
				}

				// Any persistable non-Variant property with no column is recorded, including ones
				// not marked saveable.
				if(found == false && persistablePropertyStorageAttributes[persistablePropertyInfos.IndexOf(info)].DBDataType != System.Data.SqlDbType.Variant)
				{
					newFields.Add(info);
					newFieldAttributes.Add(persistablePropertyStorageAttributes[persistablePropertyInfos.IndexOf(info)]);
				}
			}

			if(newFields.Count > 0)
			{
				m_newFieldsWarning = "The following new columns need to be created in the database: ";
				for(int i = 0;i < newFields.Count;i++)
					m_newFieldsWarning += "   " + newFields[i].Name + ": " + newFieldAttributes[i].DBDataType.ToString() + "(" + newFieldAttributes[i].Size.ToString() + ")";
				returnVal = true;
			}
			returnVal = returnVal || SubObjectNeedToRestructure();

			return returnVal;
		}

		/// <summary>
		/// Restructures the Object's tables in the database.  (Alter Table)
		/// </summary>
		public void RestructureDatabase()
		{
			// NeedToRestructure runs reflection again and fills newFields, which the loop below
			// consumes.
			InitializeReflectionData();
			if (NeedToRestructure())
			{
				for (int i = 0; i < newFields.Count; i++)
				{
					// Size InvalidNum gives no size suffix, int.MaxValue gives "(MAX)" and any
					// other value gives "(n)".
					string sizeStr = "";
					if (newFieldAttributes[i].Size != PRISATROConstants.InvalidNum)
						sizeStr = "(" + newFieldAttributes[i].Size.ToString() + ")";
					if (newFieldAttributes[i].Size == int.MaxValue)
						sizeStr = "(MAX)";

					string nulls = "";
					if (!newFieldAttributes[i].AllowNulls)
						nulls = "NOT";

					string theDefault = "";
					if (newFieldAttributes[i].DefaultValue != null)
					{
						// String defaults are quoted and other defaults are written as their
						// ToString text.
						if (newFieldAttributes[i].DefaultValue is String)
                            theDefault = string.Format("DEFAULT '{0}'", newFieldAttributes[i].DefaultValue);
						else
                            theDefault = string.Format("DEFAULT {0}", newFieldAttributes[i].DefaultValue);
					}

					// Notes, VarChar, size 500, no nulls and default "x" give "ALTER TABLE T ADD
					// Notes VarChar(500) NOT NULL DEFAULT 'x'". The type name is the SqlDbType
					// enum name.
					sqlStatement = string.Format("ALTER TABLE {0} ADD {1} {2}{3} {4} NULL {5}"
						, tableName, newFields[i].Name, newFieldAttributes[i].DBDataType.ToString(), sizeStr, nulls, theDefault);

					PRISATRODatabase dbObj = CreatePRISATRODatabaseObject("RestructureConnectionString");
					
					SqlDataReader dr = dbObj.ExecSqlStatement(sqlStatement);
					dr.Close();
					dbObj.CloseConnection(); 
				}
			}

			// Sub-object tables are checked and altered even when this table needed no changes.
			SubObjectRestructure();
		}


		/// <summary>
		/// Checks the schema first when enabled, and throws if it is behind. It then invokes
		/// PreSave before reflecting, so changes made in PreSave are saved. After reflection it
		/// inserts when RecordID is InvalidNum and updates otherwise.
		/// </summary>
		public void SaveObject()
		{
			if(m_checkNeedToRestructureOnSave)
			{
				if(NeedToRestructure())
				{
					throw new PRISATRODatabaseException("The database needs to be restructured.");
				}
			}

			if(ObjectPreSaveMethod != null)
				ObjectPreSaveMethod.Invoke(ObjectToPersist, null);

			InitializeReflectionData();
			if(classAttributes.Length > 0)
			{
				// The id before saving is kept so that SaveSubObjects can tell a new record, which
				// has no old list rows, from an existing one.
				OriginalRecordID = RecordID;
				if(RecordID == PRISATROConstants.InvalidNum)
					SaveObjectAsNew();
				else
					SaveObjectUpdate();
			}
		}

		#endregion

		/// <summary>
		/// Counts rows of the given item type linked to this object, or to the parent when the link
		/// points there. CachedRecords answers first when it holds the table; otherwise a COUNT
		/// query runs. Any failure is rethrown with the type's full name added.
		/// </summary>
		protected int GetObjectCountFromDatabase(Type objectType)
		{
			try
			{
				object item = Activator.CreateInstance(objectType);
				ObjectSqlDbPersistence persist = new ObjectSqlDbPersistence(item, this, this.parentPropertyName, CachedRecords);
				persist.OverrideConnectionString = this.OverrideConnectionString;
				
				//all we need to do is identify the "parent" property that links back to this class.
                persist.InitializeReflectionData(false);

				//find the property that has a producer of this object
				PropertyDescriptor propDesc;
				bool foundIt;
				PropertyStorageAttribute propStorageAtt;
				for(int pi = 0;pi < persist.propertyDescriptors.Count;pi ++)
				{
					propDesc = persist.propertyDescriptors[pi];
					foundIt = false;
					propStorageAtt = propDesc.Attributes[typeof(PropertyStorageAttribute)] as PropertyStorageAttribute;
					if(propStorageAtt != null)
					{
						// The first storage property linking to this object gets this RecordID;
						// failing that, one linking to the parent's object gets the parent's
						// RecordID. The second test dereferences Parent, so it needs a parent.
						if(propStorageAtt.ForeignKeyClassType != null && propStorageAtt.ForeignKeyClassType.IsInstanceOfType(ObjectToPersist))
						{
							propDesc.SetValue(item, this.RecordID);
							foundIt = true;
							break;
						}
						else if(propStorageAtt.ForeignKeyClassType != null && propStorageAtt.ForeignKeyClassType.IsInstanceOfType(Parent.ObjectToPersist))
						{
							propDesc.SetValue(item, this.Parent.RecordID);
							foundIt = true;
							break;
						}
					}
					if(foundIt == true)
						break;
				}

                if (CachedRecords != null && CachedRecords.Tables.Contains(persist.tableName))
                {
                    try
                    {
                        string colName = "RecordID";
                        // A new template normally has RecordID InvalidNum, so the link column is
                        // used. With link column ParentID and value 5, the filter is "ParentID=5".
                        int colValue = persist.RecordID;
                        if (colValue == PRISATROConstants.InvalidNum)
                        {
                            colName = persist.GetRecordLinkPropertyInfo().Name;
                            colValue = persist.GetRecordLinkID();
                        }

                        return CachedRecords.Tables[persist.tableName].Select(string.Format("{0}={1}", colName, colValue)).Length;
                    }
                    catch (Exception)
                    {

                    }
                }
               
                // Any error in the cache path falls through to this database count.
                string sql = persist.GetSqlToLoad(true);
                PRISATRODatabase dbObj = CreatePRISATRODatabaseObject("ModifyConnectionString");
				SqlDataReader dr = dbObj.ExecSqlStatement(sql);
                
                try
                {

                    int retVal = 0;
                    if (dr.Read())
                        retVal = PRISATROConvert.ToInt32(dr["TheCount"], 0);
                    return retVal;
                }
                finally
                {
                    dr.Close();
                    dbObj.CloseConnection();
                }
			}
			catch(Exception x)
			{
				throw new PRISATRODatabaseException(x.Message + ".." + objectType.FullName, x);
			}
            
		}

		/// <summary>
		/// Sets link ids on existing children and then loads them. Single sub-objects are loaded in
		/// place. Each list is emptied and refilled: the row count decides how many items to try,
		/// each new item loads the row selected by listHolderIndex, and items that fail to load are
		/// removed.
		/// </summary>
		protected void LoadSubObjects()
		{
			SetSubObjectRecordLinkIds();

			for(int i = 0;i < persistablePropertyStorageAttributes.Count;i++)
			{
				PropertyStorageAttribute propStorageAtt = persistablePropertyStorageAttributes[i];
				if(propStorageAtt.IsLoadable)
				{
					if(propStorageAtt.DBDataType == System.Data.SqlDbType.Variant)
					{
						object subObj = persistablePropertyInfos[i].GetValue(ObjectToPersist, null);
						if(propStorageAtt.IsArrayList == false)
						{
							if(subObj != null)
							{
                                ObjectSqlDbPersistence persist = new ObjectSqlDbPersistence(subObj, this, persistablePropertyInfos[i].Name, CachedRecords);
								persist.OverrideConnectionString = this.OverrideConnectionString;
								// Cleared so that a single sub-object queries on its own and does
								// not reuse a dataset left by a list.
								this.PreLoadedListItemsDataSet = null;
								persist.LoadObject();

								this.PreLoadedListItemsDataSet = null;
							}
						}
						else
						{
							string propertyName = persistablePropertyInfos[i].Name;
							if(!string.IsNullOrEmpty(propertyName))
								if(propertyName.Equals("Items", StringComparison.OrdinalIgnoreCase) == false)
									this.parentPropertyName = propertyName;

							IList aList = (IList)subObj;
							// The list is emptied so items from earlier loads are not kept
							// alongside the reloaded ones.
							aList.Clear();

							if(subObj != null)
							{
								int objectCount = this.GetObjectCountFromDatabase(propStorageAtt.ListItemType);
								this.PreLoadedListItemsDataSet = null;
								for(int j = 0;j < objectCount;j++)
								{
									aList.Add(Activator.CreateInstance(propStorageAtt.ListItemType));
                                    // Each new item gets its own instance with this one as parent,
                                    // so it reads listHolderIndex and the shared dataset from
                                    // here.
                                    ObjectSqlDbPersistence persist = new ObjectSqlDbPersistence(aList[aList.Count - 1], this, parentPropertyName, CachedRecords);
									persist.OverrideConnectionString = this.OverrideConnectionString;
									persist.InitializeReflectionData(false);

									//set the link on the linked field
									int recordId = this.RecordID;
									// A list holder without its own id links its items to the
									// parent's record.
									if(recordId == PRISATROConstants.InvalidNum)
										recordId = this.Parent.RecordID; //we are on a listholderobject

									persist.GetRecordLinkPropertyInfo().SetValue(persist.ObjectToPersist, recordId);

                                    if (!(persist.LoadObject()))
                                        aList.RemoveAt(aList.Count - 1);
                                    else
                                    {
                                        // The index moves on only after a successful load, so with
                                        // three matching rows the items read rows 0, 1 and 2 in
                                        // turn.
                                        listHolderIndex++;
                                        // The dataset the item used is kept here so the next
                                        // sibling reads it through
                                        // Parent.PreLoadedListItemsDataSet instead of querying.
                                        PreLoadedListItemsDataSet = persist.PreLoadedListItemsDataSet;
                                        persist.PreLoadedListItemsDataSet = null;
                                    }
								}

								// Reset after each list so the next list property queries afresh
								// and starts at row 0.
								this.PreLoadedListItemsDataSet = null;
								this.listHolderIndex = 0;

								try
								{
									// The list is assigned back through the property, so stored
									// list properties need a setter.
									persistablePropertyInfos[i].SetValue(ObjectToPersist, aList, null);
								}
								catch(ArgumentException x)
								{
									throw new ArgumentException(x.Message + "..property name: " + persistablePropertyInfos[i].Name + "...you must have a get and set method for your stored array list properties.", x);
								}
							}
						}
					}
				}
			}
		}


#region SQLGeneration

		/// <summary>
		/// Filters on RecordID when it is known; otherwise it filters on the link column and orders
		/// by RecordID, so list items load in id order. For each encrypted property with a public
		/// setter, it adds a decrypted column aliased Unenc_ plus the name, which LoadObject reads.
		/// With justCount it returns a COUNT query instead.
		/// </summary>
		protected string GetSqlToLoad(bool justCount)
		{
			bool encryptionClauseNeeded = false;
			//see if we are looking for our parent key link so that we can set ourselves as the id
			string idName = "RecordID";
			int idValue = RecordID;
			string orderByOnRecordID = "";

			if(RecordID == PRISATROConstants.InvalidNum)
			{
				// With link ParentID=12 and table Items, the plain form is "SELECT * FROM Items
				// (nolock) WHERE ParentID = 12 ORDER BY RecordID".
				idName = GetRecordLinkPropertyInfo().Name;
				idValue = GetRecordLinkID();

				orderByOnRecordID = "ORDER BY RecordID";
			}

			string encryptionClauseOpen = "OPEN SYMMETRIC KEY PasswordFieldSymmetricKey DECRYPTION BY CERTIFICATE PasswordFieldCertificate;";
			string encryptionClauseSelectClausePrefix = " SELECT *, ";
			string encryptionClauseClose = " CLOSE SYMMETRIC KEY PasswordFieldSymmetricKey;";
			List<string> encryptedFieldClauses = new List<string>();
			int count = 0;
			foreach(PropertyInfo info in persistablePropertyInfos)
			{
				if(info != null)
				{
					// Only properties with a public setter can receive a decrypted value. The
					// count still advances for every property, keeping it aligned with the
					// attribute list.
					if(info.GetSetMethod() != null)
					{
						PropertyStorageAttribute propStorageAtt = persistablePropertyStorageAttributes[count];
						if (propStorageAtt.IsEncrypted)
                        {
							//http://msdn.microsoft.com/en-us/library/bb510663.aspx
							encryptedFieldClauses.Add(string.Format("CONVERT(VARCHAR(256), DecryptByKey(CONVERT(VARBINARY(256), {0}))) As [Unenc_{0}]", info.Name));
							encryptionClauseNeeded = true;
						}
					}
				}
				count++;
			}
			count = 0;
			// The clauses are joined with commas, so two clauses give " SELECT *, c1,c2".
			foreach(string encryptedClause in encryptedFieldClauses)
			{
				if(count >= 0 && count < encryptedFieldClauses.Count - 1)
					encryptionClauseSelectClausePrefix += encryptedClause + ",";
				else if(count == encryptedFieldClauses.Count - 1)
					encryptionClauseSelectClausePrefix += encryptedClause;
				count++;
			}

			if(justCount)
				return string.Format("SELECT Count(RecordID) AS [TheCount] FROM {0} (nolock) WHERE {1} = {2}", this.tableName, idName, idValue);
			else
			{
				// When the server cannot encrypt, the plain query runs, no Unenc_ columns exist,
				// and LoadObject finds no column for encrypted properties, so it leaves them
				// unset.
				if(encryptionClauseNeeded && CanEncrypt())
					//variation for encrypted fields
					//http://msdn.microsoft.com/en-us/library/bb510663.aspx
					return string.Format(encryptionClauseOpen + encryptionClauseSelectClausePrefix + " FROM {0} (nolock) WHERE {1} = {2} {3}" + encryptionClauseClose, this.tableName, idName, idValue, orderByOnRecordID);
				else
					//variation for no encrypted fields
					return string.Format("SELECT * FROM {0} (nolock) WHERE {1} = {2} {3}", this.tableName, idName, idValue, orderByOnRecordID);
			}
		}
		
		/// <summary>
		/// Deletes the row matched by the cached RecordID only; children are handled by
		/// DeleteSubObjects.
		/// </summary>
		protected string GetSqlToDelete()
		{
			string idName = "RecordID";
			int idValue = RecordID;

			return string.Format("DELETE FROM {0} WHERE {1} = {2}", this.tableName, idName, idValue);
		}

		/// <summary>
		/// Single sub-objects are deleted through their own DeleteObject. For lists, rows linked to
		/// this record, or to the parent's, are found and deleted by RecordID. Only those rows are
		/// deleted; DeleteObject is not called on the items, so their own sub-objects are not
		/// visited.
		/// </summary>
		private void DeleteSubObjects() 
		{
			for(int i = 0;i < persistablePropertyStorageAttributes.Count;i++)
			{
				PropertyStorageAttribute propStorageAtt = persistablePropertyStorageAttributes[i];
				if(propStorageAtt.DBDataType == System.Data.SqlDbType.Variant)
				{
					object subObj = persistablePropertyInfos[i].GetValue(ObjectToPersist, null);
					if(propStorageAtt.IsArrayList == false)
					{
						if(subObj != null)
						{
                            ObjectSqlDbPersistence persist = new ObjectSqlDbPersistence(subObj, this, persistablePropertyInfos[i].Name, CachedRecords);
							persist.OverrideConnectionString = this.OverrideConnectionString;
							persist.DeleteObject();
						}
					}
					else
					{
						string propertyName = persistablePropertyInfos[i].Name;
						if(!string.IsNullOrEmpty(propertyName))
							if(propertyName.Equals("Items", StringComparison.OrdinalIgnoreCase) == false)
								parentPropertyName = propertyName;
							
						object item = Activator.CreateInstance(propStorageAtt.ListItemType);
                        ObjectSqlDbPersistence persist = new ObjectSqlDbPersistence(item, this, this.parentPropertyName, CachedRecords);
						persist.OverrideConnectionString = this.OverrideConnectionString;
						persist.InitializeReflectionData();
						
						int recordId = this.RecordID;
						if(recordId == PRISATROConstants.InvalidNum)
							recordId = this.Parent.RecordID;

						persist.GetRecordLinkPropertyInfo().SetValue(persist.ObjectToPersist, recordId);
						string sql = persist.GetSqlToLoad(false);
						PRISATRODatabase dbObj = CreatePRISATRODatabaseObject("ModifyConnectionString");
						DataSet ds = dbObj.ExecSqlStatementDataSet(sql);
						foreach(DataRow dr in ds.Tables[0].Rows)
						{
							// Both the property and the cached RecordID are set from the row,
							// because GetSqlToDelete reads the cached value.
							persist.GetRecordIDPropertyInfo().SetValue(persist.ObjectToPersist, dr[persist.GetRecordIDPropertyInfo().Name]);
							persist.RecordID = Convert.ToInt32(dr[persist.GetRecordIDPropertyInfo().Name]);
							dbObj.ExecSqlStatement(persist.GetSqlToDelete());
						}
						
						dbObj.CloseConnection();
					}
				}
			}
		}

		/// <summary>
		/// Deletes children first and then this row. The row delete runs inside this connection's
		/// transaction, and the transaction is rolled back if anything throws.
		/// </summary>
		public void DeleteObject()
		{
			InitializeReflectionData();
			PRISATRODatabase dbObj = CreatePRISATRODatabaseObject("ModifyConnectionString");
			sqlStatement = GetSqlToDelete();
			SqlCommand updSqlCmd = new SqlCommand(sqlStatement, dbObj.Connection);
			dbObj.Connection.Open();
 			SqlTransaction trans = dbObj.Connection.BeginTransaction();
			try
			{
				updSqlCmd.Transaction = trans;
				DeleteSubObjects();
				updSqlCmd.ExecuteNonQuery();
				trans.Commit();
			}
			catch
			{
				trans.Rollback();
				throw;
			}
			finally
			{
				dbObj.CloseConnection();
			}
		}

#endregion SQLGeneration


		
		/// <summary>
		/// checks the sql version to determine if the server supports encryption or not
		/// returns TRUE if sql version > 8 (not sql 2000), FALSE if &lt;= 8 (IS sql 2000)
		/// </summary>
		/// <returns></returns>
		public bool CanEncrypt()
		{
            // A child copies its parent's cached value. If the parent is still -1,
            // Convert.ToBoolean(-1) gives true while the child keeps -1 and checks again next
            // time.
            if (m_canEncrypt == -1)
            {
                if (this.Parent != null)
                {
                    m_canEncrypt = this.Parent.m_canEncrypt;
                    return Convert.ToBoolean(m_canEncrypt);
                }
                else
                {
                    bool bRetVal = true;
                    string SQLVer = "";
                    /*
                        * Microsoft SQL Server 2000 - 8.00.2039 (Intel X86)   Dec 17 2002 14:22:05   Copyright (c) 1988-2003 Microsoft Corporation  Enterprise Edition on Windows NT 5.1 (Build 2600: Service Pack 2)
                        * Microsoft SQL Server 2005 - 9.00.3042.00 (Intel X86)   Feb  9 2007 22:16:49   Copyright (c) 1988-2005 Microsoft Corporation  Express Edition with Advanced Services on Windows NT 5.2 (Build 3790: Service Pack 2)
                        */

                    PRISATRODatabase dbObj = CreatePRISATRODatabaseObject("ModifyConnectionString");

                    try
                    {
                        sqlStatement = "SELECT SERVERPROPERTY('ProductVersion') as Version";
                        SqlDataReader dr = dbObj.ExecSqlStatement(sqlStatement);

                        if (dr.Read())
                        {
                            SQLVer = PRISATROConvert.ToString(dr["Version"], "");
                            string[] ar = SQLVer.Split(new char[] {'.'});
                            // The text before the first dot is the major version; a value of at
                            // least 9 means true, and unparsable text converts to 0, which gives
                            // false.
                            bRetVal = PRISATROConvert.ToInt32(ar[0], 0) >= 9;
                            m_canEncrypt = Convert.ToInt32(bRetVal);
                        }
                    }
                    catch (Exception x)
                    {
                        // On failure the cache is set to true, and the error is rethrown as a new
                        // Exception carrying only the message.
                        bRetVal = true;
                        m_canEncrypt = Convert.ToInt32(bRetVal);
                        throw new Exception(x.Message);
                    }
                    finally
                    {
                        dbObj.CloseConnection();
                    }

                    return bRetVal;
                }
            }
            else
                return Convert.ToBoolean(m_canEncrypt);
		}

		/// <summary>
		/// Calls the stpEncryptText stored procedure with a VarChar(256) parameter and returns the
		/// EncryptedText column of the first row, or "" when no row comes back. Errors are rethrown
		/// as a plain Exception with only the message.
		/// </summary>
		public string GetEncryptedString(string plainText)
		{
			string encryptedText = "";

			PRISATRODatabase db = CreatePRISATRODatabaseObject("ModifyConnectionString");
			SqlCommand encryptTextStoredProc = new SqlCommand("stpEncryptText", db.Connection);
			try
			{
				encryptTextStoredProc.CommandType = CommandType.StoredProcedure;
				encryptTextStoredProc.Parameters.Add("@plainText", SqlDbType.VarChar, 256);
				encryptTextStoredProc.Parameters["@plainText"].Value = plainText;
				encryptTextStoredProc.Connection.Open();
				SqlDataReader dr = encryptTextStoredProc.ExecuteReader();
				if (dr.Read())
				{
					encryptedText = PRISATROConvert.ToString(dr["EncryptedText"], "");
				}
			}
			catch (Exception x)
			{
				encryptedText = "";
				throw new Exception(x.Message);
			}
			finally
			{
				encryptTextStoredProc.Connection.Close();
				encryptTextStoredProc.Dispose();
			}
			return encryptedText;
		}

		/// <summary>
		/// Mirror of GetEncryptedString: calls stpDecryptText and returns the PlainText column of
		/// the first row, or "".
		/// </summary>
		public string GetPlainTextString(string encryptedText)
		{
			string plainText = "";
			PRISATRODatabase db = CreatePRISATRODatabaseObject("ModifyConnectionString");
			SqlCommand decryptTextStoredProc = new SqlCommand("stpDecryptText", db.Connection);
			try
			{
				decryptTextStoredProc.CommandType = CommandType.StoredProcedure;
				decryptTextStoredProc.Parameters.Add("@encryptedText", SqlDbType.VarChar, 256);
				decryptTextStoredProc.Parameters["@encryptedText"].Value = encryptedText;
				decryptTextStoredProc.Connection.Open();
				SqlDataReader dr = decryptTextStoredProc.ExecuteReader();
				if (dr.Read())
				{
					plainText = PRISATROConvert.ToString(dr["PlainText"], "");
				}
			}
			catch (Exception x)
			{
				plainText = "";
				throw new Exception(x.Message);
			}
			finally
			{
				decryptTextStoredProc.Connection.Close();
				decryptTextStoredProc.Dispose();
			}
			return plainText;
		}

        /// <summary>
        /// Returns true when CachedRecords has a table named after this table with at least one row
        /// matching RecordID, or matching the link column when RecordID is InvalidNum. If the link
        /// property cannot be found, it returns false so the caller queries instead.
        /// </summary>
        public bool UseCachedRecords()
        {
            bool isSubObject = false;

            string recordColumnName = "RecordID";
            int recordIDToLoadOn = RecordID;

            if (RecordID == PRISATROConstants.InvalidNum)
            {
                try
                {
                    recordColumnName = this.GetRecordLinkPropertyInfo().Name;
                    recordIDToLoadOn = this.GetRecordLinkID();
                    isSubObject = true;
                }
                catch { return false; }
            }

            // The sort argument on the sub-object branch does not change the length, so both
            // branches test for at least one match.
            bool usingCachedRecords = ((isSubObject ? (CachedRecords != null && CachedRecords.Tables.Contains(tableName) && CachedRecords.Tables[tableName].Select(string.Format("{0}={1}", recordColumnName, recordIDToLoadOn), "RecordID ASC").Length > 0)
                : (CachedRecords != null && this.CachedRecords.Tables.Contains(tableName) && CachedRecords.Tables[tableName].Select(string.Format("{0}={1}", recordColumnName, recordIDToLoadOn)).Length > 0))); 

            return usingCachedRecords;
        }

		#region LOAD
		/// <summary>
		/// returns whether or not the object data was loaded: if a record in the database was found.
		/// ALGORITHM: load this class object from the database if the record id exists, then
		/// call load objects on all != null holder array lists and then fill out array with each found ID. Class must implement GetId()
		/// </summary>
		/// <returns></returns>
		public bool LoadObject()
		{
			bool successfullyLoaded = true;
			// Uses cached metadata without reading property values, because loading overwrites
			// them.
			InitializeReflectionData(false);

            if (fieldNames.Count > 0)
			{
                bool usingCachedRecords = UseCachedRecords();

                DataSet ds = new DataSet();
				int dataSetIndex = 0;
				// A sibling reuses the dataset the previous item fetched and keeps it here for the
				// next sibling.
				if(Parent != null && Parent.PreLoadedListItemsDataSet != null)
				{
                    ds = Parent.PreLoadedListItemsDataSet;
                    PreLoadedListItemsDataSet = ds;
				}
				else
				{
                    if(!usingCachedRecords)
                    {
					    sqlStatement = GetSqlToLoad(false);
					    PRISATRODatabase dbObj = CreatePRISATRODatabaseObject("ModifyConnectionString");
					    try
					    {
						    ds = dbObj.ExecSqlStatementDataSet(sqlStatement);
					    }
					    finally
					    {
						    dbObj.CloseConnection();
					    }
                    }
                    else
                        ds = CachedRecords;

					// A child keeps its dataset so the parent's LoadSubObjects can pass it on to
					// the next sibling.
					if(Parent != null)
						PreLoadedListItemsDataSet = ds;
				}

				// Cached records can hold many tables, so the one named after this table is found
				// by name.
				if(usingCachedRecords)
					for(;dataSetIndex < ds.Tables.Count;dataSetIndex++)
						if(ds.Tables[dataSetIndex].TableName == tableName)
							break;

				try
				{
	
					//if the object is a list holder then we will always use the first row.
					if(ds.Tables[dataSetIndex].Rows.Count > 0)
					{
                        // By default the nth list item reads the nth row of the shared result,
                        // which is ordered by RecordID.
                        int rowIndex = 0;
										
						// We need the listHolderIndex to determine which instance of this object is being loaded if the object
                        // is a "list holder".
                        if (Parent != null)
                            rowIndex = Parent.listHolderIndex;

						//we need to find the rowindex to use when loading from datatable
						if(usingCachedRecords)
						{
							string idName = "RecordID";
							int idValue = RecordID;
							try
							{
								if(RecordID == PRISATROConstants.InvalidNum)
								{
									idName = this.GetRecordLinkPropertyInfo().Name;
									idValue = this.GetRecordLinkID();
								}

								// Picks the (listHolderIndex+1)-th row whose id column matches.
								// With matches at rows 2, 4 and 7 and listHolderIndex 1, rowIndex
								// ends at 4. Without a parent there is no break, so the last match
								// wins.
								int linkColumnIndex = ds.Tables[dataSetIndex].Columns.IndexOf(idName);

								int rowIndexFinder = 0;
								for (int i = 0; i < ds.Tables[dataSetIndex].Rows.Count; i++)
                                {
									if((int)ds.Tables[dataSetIndex].Rows[i][linkColumnIndex] == idValue)
									{
										rowIndex = i;
										if (Parent != null && rowIndexFinder >= Parent.listHolderIndex) break;
										rowIndexFinder++;
									}
                                }
							}
							catch
                            { 
                            
                            }   //whatever we tried failed, cause we aren't list object - so it is 0

						}


                        // For each row, the object's method is called with the named columns as
                        // strings. A child takes the listHolderIndex-th matching row, or -1 when
                        // too few match. A root takes the last matching row and keeps its earlier
                        // index when none match. With matches at rows 1 and 3, index 1 picks row 3
                        // and index 2 gives -1.
                        if (ObjectConditionalLoadCheck != null)
                        {
                            ArrayList dataRowsThatMatch = new ArrayList();
                            for (int i = 0; i < ds.Tables[dataSetIndex].Rows.Count; i++)
                            {
                                DataRow row = ds.Tables[dataSetIndex].Rows[i];
                                // ObjectConditionalLoadFieldName invokes the object's method again
                                // on each access, so it runs several times per row.
                                object[] parms = new object[ObjectConditionalLoadFieldName.Length + 1];
                                for (int x = 0; x < ObjectConditionalLoadFieldName.Length; x++)
                                    parms[x] = row[ObjectConditionalLoadFieldName[x]].ToString();
                                parms[parms.Length - 1] = this.parentPropertyName;

                                if ((bool)ObjectConditionalLoadCheck.Invoke(ObjectToPersist, parms))
                                    if (Parent != null)
                                        dataRowsThatMatch.Add(i);
                                    else
                                        rowIndex = i;
                            }

                            if (Parent != null && dataRowsThatMatch.Count > Parent.listHolderIndex)
                                rowIndex = (int)dataRowsThatMatch[Parent.listHolderIndex];

                            //couldn't find a subobject that matched our conditional
                            if (Parent != null && dataRowsThatMatch.Count <= Parent.listHolderIndex)
                                rowIndex = -1;
                            if (Parent != null && dataRowsThatMatch.Count == 0)
                                rowIndex = -1;

                        }

						// A probe returns here, before PostLoad and before any sub-objects are
						// loaded.
						if(!this.autoLoadProperties)
							return rowIndex != -1;
						
						//found matching rows to load
						if(rowIndex != -1)
						{
							int indexInArray = 0;
							// indexInArray advances for every property, skipped ones included, so
							// it stays aligned with persistablePropertyStorageAttributes.
							foreach(PropertyInfo info in persistablePropertyInfos)
							{
								if(info != null)
								{
									if(info.GetSetMethod() != null)
									{
										PropertyStorageAttribute propStorageAtt = persistablePropertyStorageAttributes[indexInArray];
										if(propStorageAtt.IsLoadable)
										{
											object val = null;
											try
											{
                                                // Encrypted properties read the decrypted Unenc_
                                                // alias produced by GetSqlToLoad.
                                                int indexOfColumn = propStorageAtt.IsEncrypted ? ds.Tables[dataSetIndex].Columns.IndexOf("Unenc_" + info.Name)
                                                : ds.Tables[dataSetIndex].Columns.IndexOf(info.Name);

                                                if (indexOfColumn != -1)
												    val = ds.Tables[dataSetIndex].Rows[rowIndex][indexOfColumn];
											}
											catch
											{
											}

											//handle things differently depending on what the data type is
											if(propStorageAtt.EnumerationType == null
												&& propStorageAtt.DBDataType != System.Data.SqlDbType.Variant
												&& propStorageAtt.DBDataType != System.Data.SqlDbType.UniqueIdentifier)
											{
												// NULL and absent columns leave the property
												// unchanged. Other values are converted to the
												// property type with Convert.ChangeType, and
												// RecordID also updates the cache.
												if(val != null && val != System.DBNull.Value)
                                                {
													propertyDescriptors[info.Name].SetValue(ObjectToPersist, Convert.ChangeType(val, info.PropertyType));
                                                    if(info.Name.ToUpper() == "RECORDID")
                                                        this.RecordID = (int) val;
                                                }
                                            }
                                            //these checks are here to avoid the errors in PropertyInfo reflection
                                            else if (propStorageAtt.EnumerationType == null
                                                     && propStorageAtt.DBDataType == System.Data.SqlDbType.UniqueIdentifier)
                                            {
                                                if (val != null && val != System.DBNull.Value)
                                                {
                                                    // GUID columns are set as Guid, or as a string for
                                                    // string properties.
                                                    if (info.PropertyType == typeof (Guid))
                                                        propertyDescriptors[info.Name].SetValue(ObjectToPersist, val);
                                                    else
                                                        propertyDescriptors[info.Name].SetValue(ObjectToPersist, val.ToString());
                                                }
                                            }
											else if (propStorageAtt.EnumerationType != null && propStorageAtt.DBDataType == System.Data.SqlDbType.VarChar)
											{
												// Enum text is mapped back through the constant
												// holder array by IndexLib.ArrayValueToEnum, or
												// parsed by member name ignoring case.
												if (!string.IsNullOrEmpty(propStorageAtt.EnumerationValues) && propStorageAtt.EnumerationConstHolderType != null)
												{
													Type enumConstType = propStorageAtt.EnumerationConstHolderType;
													FieldInfo fieldInfo = enumConstType.GetField(propStorageAtt.EnumerationValues);
													string[] enumHolders = (string[])fieldInfo.GetValue(null);
													propertyDescriptors[info.Name].SetValue(ObjectToPersist, IndexLib.ArrayValueToEnum(propStorageAtt.EnumerationType, val.ToString(), enumHolders));
												}
												else
													if (val != null && val != System.DBNull.Value)
														propertyDescriptors[info.Name].SetValue(ObjectToPersist, Enum.Parse(info.PropertyType, val.ToString(), true));
											}
										}
									}
								}
								indexInArray++;
							}
						}
						else
							successfullyLoaded = false;
					}
					else
						successfullyLoaded = false;
				}
				catch
				{

				}
			}
			else
				successfullyLoaded = false;

			// PostLoad runs whether or not a row was found.
			if(ObjectPostLoadMethod != null)
				ObjectPostLoadMethod.Invoke(ObjectToPersist, null);

			// LoadSubObjects sets PreLoadedListItemsDataSet to null, so it is saved and restored
			// to let the parent pass this dataset to the next sibling.
			DataSet dSet = PreLoadedListItemsDataSet;

			if(this.m_allowLoadSubObjects && CheckConditionalAllowLoadSubObjects())
				LoadSubObjects();
            PreLoadedListItemsDataSet = dSet;

			return successfullyLoaded;
		}

		/// <summary>
		/// Takes the callback from the parent when this instance has none. Because each child
		/// copies from its parent as it loads, a root callback reaches the whole tree. With no
		/// callback, sub-objects load.
		/// </summary>
		private bool CheckConditionalAllowLoadSubObjects()
		{
			//We need to determine if this callback was defined on the most base parent.  For some reason we 
			//could not get the event to follow it as we did the 'Handler'.
			if(OnConditionalAllowLoadSubObjects == null && Parent != null)
				if(Parent.OnConditionalAllowLoadSubObjects != null)
					OnConditionalAllowLoadSubObjects = Parent.OnConditionalAllowLoadSubObjects;

			//If we are still null then there is no callback, default to true.
			if(OnConditionalAllowLoadSubObjects != null)
				return OnConditionalAllowLoadSubObjects(this.m_objectToPersist);
			else
				return true;
		}

		#endregion LOAD

		#endregion

		/// <summary>
		/// RecordID captured at the start of SaveObject; SaveSubObjects reads it to decide whether
		/// old list rows may exist.
		/// </summary>
		private int OriginalRecordID = -1;
		#region reflection references
		/// <summary>
		/// List of fully reflected instances shared by every instance in the process, with at most
		/// one entry per type name, which InitializeReflectionData copies metadata from.
		/// </summary>
		private static List<ObjectSqlDbPersistence> cachedInitializedPersistenceObjects = new List<ObjectSqlDbPersistence>();
		/// <summary>
		/// Lock object shared by every instance, taken by CacheList while it changes CachedRecords.
		/// </summary>
		private static readonly object cacheLock = new object();
		/// <summary>
		/// -2 means RecordID has not been read from the object yet.
		/// </summary>
		private int m_recordID = -2;
		#endregion

		#region Virtual Properties

		public virtual object ObjectToPersist
		{
			get { return m_objectToPersist; }
			set { m_objectToPersist = value; }
		}

		#endregion


        /// <summary>
        /// Signature of the callback that decides, per loaded object, whether its sub-objects are
        /// loaded.
        /// </summary>
        public delegate bool ConditionalAllowLoadSubObjects(object objectToPersist);
	}
}
