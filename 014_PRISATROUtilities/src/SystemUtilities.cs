using System;
using System.Security.Principal;
using System.Threading;


namespace PRISATRO.Utilities
{
	/// <summary>
	/// System facilities
	/// </summary>
	public sealed class SystemUtilities
	{
		/// <summary>
		/// Convenience:
		/// </summary>
		static public IntPtr MakeLongWordPtr(int loWord, int hiWord)
		{
			return new IntPtr(MakeLongWord(loWord, hiWord));
		}
		
		/// <summary>
		/// Convenience:
		/// </summary>
		static public long MakeLongWord(int loWord, int hiWord)
		{
			return unchecked((hiWord << 16) | (loWord & 0xFFFF));
		}

		/// <summary>
		/// Convenience method
		/// </summary>
		static public int HiWord(int number) 
		{
			return (unchecked((int)(number >> 16) & 0xFFFF));
		}
		
		/// <summary>
		/// Convenience method
		/// </summary>
		static public int LoWord(int number)
		{
			return (unchecked((int)number & 0xFFFF));
		}

		/// <summary>
		/// Convenience property
		/// </summary>
		public static bool IsAdministrator
		{
			get
			{
				AppDomain.CurrentDomain.SetPrincipalPolicy(PrincipalPolicy.WindowsPrincipal);
				WindowsPrincipal wp = (WindowsPrincipal)Thread.CurrentPrincipal;

				return wp.IsInRole(WindowsBuiltInRole.Administrator);
			}
		}

		//
		// We're not instantiatable
		//
		private SystemUtilities()
		{
		}
	} // end class
}
