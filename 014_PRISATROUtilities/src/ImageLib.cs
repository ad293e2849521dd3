/*
 * Reports whether a byte array decodes as an image through System.Drawing; an ArgumentException
 * from decoding means false.
 */
using System;
using System.Drawing;
using System.IO;

namespace PRISATRO.Utilities
{
	/// <summary>
	/// Image utility lib:
	/// </summary>
	public sealed class ImageLib
	{
		public static bool IsValidImage(byte[] value)
		{
			try
			{
				using(MemoryStream ms = new MemoryStream(value))
				{
					Image.FromStream(ms);
				}
			}
			catch(System.ArgumentException)
			{
				// A null array also lands here, because ArgumentNullException derives from
				// ArgumentException.
				return false;
			}

			return true;
		}

		private ImageLib()
		{
		}
	} // end class
}
