using System;
using System.Data.SqlTypes;

namespace PRISATRO.Utilities
{
	/// <summary>
	/// Values that mark "not set", and the name/code tables that go with the enumerations of this
	/// library. Each table is indexed by the integer value of its enumeration, so entry i belongs
	/// to the member whose value is i.
	/// </summary>
	public sealed class PRISATROConstants
	{
		/// <summary>
		/// Number that stands for "none" (an unsaved RecordID, a missing link, no size).
		/// </summary>
		public const int InvalidNum = -1;

		/// <summary>
		/// Date that stands for "none". It lies inside the range of SQL Server's datetime and of
		/// the date picker, so it can be stored and shown.
		/// </summary>
		public static readonly DateTime InvalidDate = new DateTime(1900, 1, 1);

		/// <summary>
		/// The empty date of Windows (OLE automation day 0), which older data and controls hold
		/// for "none".
		/// </summary>
		public static readonly DateTime InvalidWindowsDate = new DateTime(1899, 12, 30);

		/// <summary>
		/// Postal abbreviations, indexed by USState.
		/// </summary>
		public static readonly string[] StateAbbreviations = new string[]
		{
			"",
			"AL", "AK", "AS", "AZ", "AR", "CA", "CO", "CT", "DE", "DC",
			"FL", "GA", "GU", "HI", "ID", "IL", "IN", "IA", "KS", "KY",
			"LA", "ME", "MD", "MA", "MI", "MN", "MS", "MO", "MT", "NE",
			"NV", "NH", "NJ", "NM", "NY", "NC", "ND", "OH", "OK", "OR",
			"PA", "PR", "RI", "SC", "SD", "TN", "TX", "UT", "VT", "VI",
			"VA", "WA", "WV", "WI", "WY"
		};

		/// <summary>
		/// Display names, indexed by USState.
		/// </summary>
		public static readonly string[] StateNames = new string[]
		{
			"None Selected",
			"Alabama", "Alaska", "American Samoa", "Arizona", "Arkansas", "California", "Colorado", "Connecticut", "Delaware", "District of Columbia",
			"Florida", "Georgia", "Guam", "Hawaii", "Idaho", "Illinois", "Indiana", "Iowa", "Kansas", "Kentucky",
			"Louisiana", "Maine", "Maryland", "Massachusetts", "Michigan", "Minnesota", "Mississippi", "Missouri", "Montana", "Nebraska",
			"Nevada", "New Hampshire", "New Jersey", "New Mexico", "New York", "North Carolina", "North Dakota", "Ohio", "Oklahoma", "Oregon",
			"Pennsylvania", "Puerto Rico", "Rhode Island", "South Carolina", "South Dakota", "Tennessee", "Texas", "Utah", "Vermont", "Virgin Islands",
			"Virginia", "Washington", "West Virginia", "Wisconsin", "Wyoming"
		};

		/// <summary>
		/// Texts of a yes/no choice; TrueFalseNames holds the matching values.
		/// </summary>
		public static readonly string[] YesNoNames = new string[] { "Yes", "No" };

		/// <summary>
		/// Values of a yes/no choice, in the form bool.Parse reads.
		/// </summary>
		public static readonly string[] TrueFalseNames = new string[] { "true", "false" };

		/// <summary>
		/// Display names, indexed by YesNoBlank.
		/// </summary>
		public static readonly string[] YesNoBlankTypeNames = new string[] { "", "No", "Yes" };

		/// <summary>
		/// Display names, indexed by Maritals.
		/// </summary>
		public static readonly string[] MaritalNames = new string[]
		{
			"Married", "Single", "Divorced", "Widowed", "Separated", "Domestic Partner", "Common Law"
		};

		/// <summary>
		/// Education level codes kept on a driver, indexed by EducationLevel.
		/// </summary>
		public static readonly string[] EducationLevelNames = new string[]
		{
			"", "BA", "MS", "PHD", "MD", "JD", "LTHSD", "HS", "AS", "SOCOL", "VT"
		};

		/// <summary>
		/// One-letter rating codes of the education levels, parallel to EducationLevelNames.
		/// </summary>
		public static readonly string[] EducationLevelChars = new string[]
		{
			"", "B", "S", "P", "M", "L", "N", "H", "A", "C", "V"
		};

		/// <summary>
		/// Industries a driver works in, parallel to IndustryChars (the rater's industry codes).
		/// The code table of the rating format is not part of this code base, so both tables are
		/// empty: a lookup finds nothing and the industry is left out of an export and unchanged
		/// by an import.
		/// </summary>
		public static readonly string[] IndustryNames = new string[0];

		/// <summary>
		/// Rater codes of the industries, parallel to IndustryNames (empty, see there).
		/// </summary>
		public static readonly string[] IndustryChars = new string[0];

		/// <summary>
		/// Occupations of a driver, parallel to OccupationChars (the rater's occupation codes);
		/// empty for the same reason as IndustryNames.
		/// </summary>
		public static readonly string[] OccupationNames = new string[0];

		/// <summary>
		/// Rater codes of the occupations, parallel to OccupationNames (empty, see IndustryNames).
		/// </summary>
		public static readonly string[] OccupationChars = new string[0];

		private PRISATROConstants()
		{
		}

		/// <summary>
		/// "Yes" for true, "No" for false.
		/// </summary>
		public static string BoolToYesNo( bool value )
		{
			return value ? YesNoNames[0] : YesNoNames[1];
		}

		/// <summary>
		/// A date is valid when it is neither of the "none" dates and SQL Server can store it.
		/// </summary>
		public static bool IsValidDate( DateTime value )
		{
			if (value == InvalidDate || value == InvalidWindowsDate)
				return false;
			return value >= SqlDateTime.MinValue.Value && value <= SqlDateTime.MaxValue.Value;
		}
	}
}
