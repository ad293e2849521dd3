using System;
using System.Data.SqlTypes;
using System.Globalization;

namespace PRISATRO.Utilities
{
	/// <summary>
	/// Conversions of values read from the database, a file or a reply into typed values. Each one
	/// gives the caller's default instead of throwing when the value is null, DBNull or unreadable.
	/// </summary>
	public sealed class PRISATROConvert
	{
		private PRISATROConvert()
		{
		}

		/// <summary>
		/// The value as an int; defaultValue when it is null, DBNull, blank or not a number.
		/// Text with a fraction is rounded the way Convert.ToInt32 rounds.
		/// </summary>
		public static int ToInt32( object value, int defaultValue )
		{
			if (value == null || value == DBNull.Value)
				return defaultValue;
			if (value is int)
				return (int)value;

			string text = value as string;
			if (text != null)
			{
				text = text.Trim();
				int intValue;
				if (int.TryParse(text, NumberStyles.Integer, CultureInfo.InvariantCulture, out intValue))
					return intValue;
				double doubleValue;
				if (double.TryParse(text, NumberStyles.Float | NumberStyles.AllowThousands, CultureInfo.InvariantCulture, out doubleValue)
					&& doubleValue >= int.MinValue && doubleValue <= int.MaxValue)
					return Convert.ToInt32(doubleValue);
				return defaultValue;
			}

			try
			{
				return Convert.ToInt32(value, CultureInfo.InvariantCulture);
			}
			catch (Exception)
			{
				return defaultValue;
			}
		}

		/// <summary>
		/// The value as text; defaultValue when it is null or DBNull.
		/// </summary>
		public static string ToString( object value, string defaultValue )
		{
			if (value == null || value == DBNull.Value)
				return defaultValue;
			return value.ToString();
		}

		/// <summary>
		/// The state of a postal abbreviation (any letter case, blanks around it ignored);
		/// USState.NoneSelected when it is not one.
		/// </summary>
		public static USState StateAbbrevToEnum( string stateAbbreviation )
		{
			if (string.IsNullOrEmpty(stateAbbreviation) || stateAbbreviation.Trim().Length == 0)
				return USState.NoneSelected;
			return (USState)IndexLib.GetStringIndex(stateAbbreviation.Trim(), PRISATROConstants.StateAbbreviations, (int)USState.NoneSelected);
		}

		/// <summary>
		/// A date SQL Server's datetime can hold: dates outside its range (such as an unset
		/// DateTime) become PRISATROConstants.InvalidDate; others are returned unchanged.
		/// </summary>
		public static DateTime SQLFixDate( DateTime value )
		{
			if (value < SqlDateTime.MinValue.Value || value > SqlDateTime.MaxValue.Value)
				return PRISATROConstants.InvalidDate;
			return value;
		}
	}
}
