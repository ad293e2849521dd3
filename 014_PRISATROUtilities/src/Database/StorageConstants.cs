/*
 * Maximum character lengths for stored text fields such as phone numbers, vehicle makers and
 * models, VINs, cities, addresses and zip codes; a private constructor keeps the class from being
 * instantiated, so only the constants are used.
 */
namespace PRISATRO.Utilities.Database
{
	public sealed class StorageConstants
	{
		public const int PhoneLength			= 25;
		public const int MakerLength			= 25;
		public const int ModelLength			= 25;
		public const int VINLength				= 17;
		public const int CityLength				= 50;
		public const int AddressLength			= 100;
		public const int SmallAddressLength		= 50;
		public const int ZipCodeLength			= 10;

		/// <summary>
		/// Standin for StateName
		/// </summary>
		public const int StateLength			= 25;
			
		/// <summary>
		/// Standin for CarrierName
		/// </summary>
		public const int PIPCoverageLength		= 50;

		private StorageConstants()
		{
		}
	}
}
