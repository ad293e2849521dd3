using System;
using System.Text.RegularExpressions;

namespace PRISATRO.Utilities
{
	/// <summary>
	/// Checks of contact details entered by a user.
	/// </summary>
	public sealed class StringHelpers
	{
		private static readonly Regex EmailPattern = new Regex(@"^[^@\s]+@[^@\s]+\.[^@\s]+$", RegexOptions.Compiled);

		private StringHelpers()
		{
		}

		/// <summary>
		/// True for a US phone number of ten digits (an eleventh leading 1 allowed), written with
		/// any of the usual separators: "(555) 123-4567", "555.123.4567", "5551234567". Blank is
		/// not a number.
		/// </summary>
		public static bool IsValidUSPhoneNumber( string phoneNumber )
		{
			if (string.IsNullOrEmpty(phoneNumber))
				return false;
			string digits = string.Empty;
			foreach (char c in phoneNumber)
			{
				if (char.IsDigit(c))
					digits += c;
				else if (c != ' ' && c != '-' && c != '.' && c != '(' && c != ')' && c != '+')
					return false;
			}
			if (digits.Length == 11 && digits[0] == '1')
				digits = digits.Substring(1);
			return digits.Length == 10;
		}

		/// <summary>
		/// True for blank text or one address of the form name@domain.tld.
		/// </summary>
		public static bool IsValidEmailOrBlankAddress( string emailAddress )
		{
			if (emailAddress == null || emailAddress.Trim().Length == 0)
				return true;
			return EmailPattern.IsMatch(emailAddress.Trim());
		}
	}
}
