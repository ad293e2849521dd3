using System;
using System.Runtime.Serialization;

namespace PRISATRO.Utilities.Database
{
	/// <summary>
	/// Raised by the persistence layer (ObjectSqlDbPersistence, PRISATRODatabase) when an object
	/// cannot be mapped to its table or a database command fails.
	/// </summary>
	[Serializable]
	public class PRISATRODatabaseException : Exception
	{
		public PRISATRODatabaseException( string message )
			: base( message )
		{
		}

		public PRISATRODatabaseException( string message, Exception innerException )
			: base( message, innerException )
		{
		}

		protected PRISATRODatabaseException( SerializationInfo info, StreamingContext context )
			: base( info, context )
		{
		}
	}
}
