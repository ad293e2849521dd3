using System;

namespace PRISATRO.Utilities
{
	/// <summary>
	/// Lookups of a value in a table of texts whose positions stand for enumeration values.
	/// </summary>
	public sealed class IndexLib
	{
		private IndexLib()
		{
		}

		/// <summary>
		/// Position of value in array, ignoring letter case; defaultIndex when it is not there.
		/// The first match wins.
		/// </summary>
		public static int GetStringIndex( string value, string[] array, int defaultIndex )
		{
			if (value == null || array == null)
				return defaultIndex;
			for (int i = 0; i < array.Length; i++)
			{
				if (string.Equals(array[i], value, StringComparison.OrdinalIgnoreCase))
					return i;
			}
			return defaultIndex;
		}

		/// <summary>
		/// The member of enumType whose value is the position of value in array (letter case
		/// ignored); the member with value 0 when value is not in the array.
		/// </summary>
		public static object ArrayValueToEnum( Type enumType, string value, string[] array )
		{
			return Enum.ToObject(enumType, GetStringIndex(value, array, 0));
		}
	}
}
