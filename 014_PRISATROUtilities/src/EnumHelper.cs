using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Reflection;

namespace PRISATRO.Utilities
{
	/// <summary>
	/// Reads enumerations for display.
	/// </summary>
	public sealed class EnumHelper
	{
		private EnumHelper()
		{
		}

		/// <summary>
		/// One pair per member, in declaration order: the member name as key and, as value, the
		/// text of its DescriptionAttribute, or the member name when it has none.
		/// </summary>
		public static List<KeyValuePair<string, string>> GetValuesAndDescription( Type enumType )
		{
			if (enumType == null || !enumType.IsEnum)
				throw new ArgumentException("The type must be an enumerated type.", "enumType");

			List<KeyValuePair<string, string>> values = new List<KeyValuePair<string, string>>();
			foreach (FieldInfo field in enumType.GetFields(BindingFlags.Public | BindingFlags.Static))
			{
				string description = field.Name;
				DescriptionAttribute[] attributes = (DescriptionAttribute[])field.GetCustomAttributes(typeof(DescriptionAttribute), false);
				if (attributes.Length > 0)
					description = attributes[0].Description;
				values.Add(new KeyValuePair<string, string>(field.Name, description));
			}
			return values;
		}
	}
}
