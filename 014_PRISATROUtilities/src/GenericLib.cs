using System;

namespace PRISATRO.Utilities
{
	/// <summary>
	/// Facts about the machine the code runs on.
	/// </summary>
	public sealed class GenericLib
	{
		private GenericLib()
		{
		}

		/// <summary>
		/// True on a test or developer machine, which uses the in-house settings instead of the
		/// live ones: the environment variable IsTestMachine or IsDeveloper is "true" (any letter
		/// case).
		/// </summary>
		public static bool IsTestOrDeveloperMachine()
		{
			return IsTrue(Environment.GetEnvironmentVariable("IsTestMachine"))
				|| IsTrue(Environment.GetEnvironmentVariable("IsDeveloper"));
		}

		private static bool IsTrue( string value )
		{
			return value != null && value.Trim().Equals("true", StringComparison.OrdinalIgnoreCase);
		}
	}
}
