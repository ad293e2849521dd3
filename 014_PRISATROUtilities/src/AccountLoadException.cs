using System;
using System.Runtime.Serialization;

namespace PRISATRO.Utilities
{
	/// <summary>
	/// Raised when an agency's account or product information cannot be read.
	/// </summary>
	[Serializable]
	public class AccountLoadException : Exception
	{
		public AccountLoadException( string message )
			: base( message )
		{
		}

		public AccountLoadException( string message, Exception innerException )
			: base( message, innerException )
		{
		}

		protected AccountLoadException( SerializationInfo info, StreamingContext context )
			: base( info, context )
		{
		}
	}
}
