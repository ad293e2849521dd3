using System;

namespace PRISATRO.Utilities
{
	/// <summary>
	/// String helpers that do not throw on short or missing text.
	/// </summary>
	public sealed class StringLib
	{
		private StringLib()
		{
		}

		/// <summary>
		/// Part of text from startIndex, at most length characters. Unlike String.Substring it
		/// never throws: the range is cut to the text, so a start past the end or a length of 0 or
		/// less gives "", and a length past the end gives the rest of the text. Null gives "".
		/// </summary>
		public static string SubString( string text, int startIndex, int length )
		{
			if (string.IsNullOrEmpty(text))
				return string.Empty;
			if (startIndex < 0)
			{
				length += startIndex;
				startIndex = 0;
			}
			if (startIndex >= text.Length || length <= 0)
				return string.Empty;
			if (length > text.Length - startIndex)
				length = text.Length - startIndex;
			return text.Substring(startIndex, length);
		}
	}
}
