/*
 * Fills in vehicle details on a policy's cars by calling two injected web service clients: a VIN
 * service and a territory service. FixVehicleDataByVIN hands each VIN lookup result to
 * VehicleUtility.TranslateVinServiceDataToVehicle, which overwrites the car's make, model, rating
 * symbols and equipment fields. FixVehicleDataByZip first copies county and city from the first
 * driver where the car has none. It then resolves county, then city, then region in that order,
 * because each lookup takes the values settled by the one before. Every service call passes the
 * same constant account number and the first driver's state abbreviation.
 */
using System;
using System.Collections.Generic;
using PRISATRO.Insurance.AU.TerritoryService;
using System.Web.Services.Protocols;
using PRISATRO.Insurance.AU.VinService;
using PRISATRO.Utilities;

namespace PRISATRO.Insurance.AU
{
    public sealed class AUDataNormalizer
    {
        private const string TerrVinAccountNumber = "YOUR_ACCOUNT_NUMBER";
        #region Constructors and Destructors
        /// <summary>
        /// The private constructor blocks instantiation, so callers use only the static methods.
        /// </summary>
        private AUDataNormalizer()
        {

        }
        #endregion

        #region Public Methods

        /// <summary>
        /// Skips null cars and cars whose VIN is null, empty or whitespace; each remaining car gets
        /// one service call, and the untrimmed VIN is sent.
        /// </summary>
        public static void FixVehicleDataByVIN(AUPolicy policy, VINHelper vinClient)
        {
            foreach (AUCar car in policy.Cars)
            {
                if (car != null)
                {
                    if (!String.IsNullOrEmpty(car.VIN) && car.VIN.Trim() != String.Empty)
                    {
                        // The result goes straight to translation, which throws
                        // ArgumentNullException if the service returns null.
                        VehicleData vinServiceData = vinClient.ValidateVIN(TerrVinAccountNumber,
                                (car.VIN));
                        VehicleUtility.TranslateVinServiceDataToVehicle(vinServiceData, car);
                    }
                }
            }
        }
        public static void FixVehicleDataByZip(AUPolicy policy, TerritoryHelp terrClient)
        {
            foreach (AUCar car in policy.Cars)
            {
                if (car != null)
                {
                    // Requires at least one driver on the policy, since the first driver supplies
                    // the fallback county and city and, below, the state.
                    car.County = String.IsNullOrEmpty(car.County) ? policy.Drivers[0].County : car.County;
                    car.City = String.IsNullOrEmpty(car.City) ? policy.Drivers[0].City : car.City;
                    // A zip of zero or less skips every lookup, leaving county and city as the
                    // driver fallbacks copied above.
                    if (car.ZipCode > 0)
                    {
                        // The state enum value is cast to int and used as an index into the
                        // abbreviation table; double quotes are stripped from the comma-separated
                        // reply.
                        string counties = terrClient.GetCounties(TerrVinAccountNumber, PRISATROConstants.StateAbbreviations[(int)policy.Drivers[0].State],
                            car.ZipCode.ToString()).Replace("\"", "");
                        if (!string.IsNullOrEmpty(counties))
                        {
                            string[] counts = counties.Split(new string[] { "," }, StringSplitOptions.RemoveEmptyEntries);
                            if (counts.Length > 0)
                            {
                                List<String> countsList = new List<string>(counts);
                                string tmpCounty = countsList.Find(delegate(string c)
                                  {
                                      return c.Equals(car.County, StringComparison.OrdinalIgnoreCase);
                                  });
                                // The car's county changes only when it is missing from the list
                                // and exactly one county came back. For example, a reply of "Cook"
                                // replaces county "Lake" with "Cook", while "Cook,Lake" leaves
                                // "Lake" as it is.
                                if (String.IsNullOrEmpty(tmpCounty) && counts.Length == 1)
                                    car.County = counts[0];
                            }
                        }
                        // City and region lookups need a county, so a car left with no county
                        // keeps its city and region untouched.
                        if (!String.IsNullOrEmpty(car.County))
                        {
                            string cities = terrClient.GetCities(TerrVinAccountNumber, PRISATROConstants.StateAbbreviations[(int)policy.Drivers[0].State],
                            car.ZipCode.ToString(), car.County.Trim()).Replace("\"", "");

                            if (!String.IsNullOrEmpty(cities))
                            {
                                string[] citsArr = cities.Split(new string[] { "," }, StringSplitOptions.RemoveEmptyEntries);
                                if (citsArr.Length > 0)
                                {
                                    List<String> citsList = new List<string>(citsArr);
                                    string tmpCity = citsList.Find(delegate(string c)
                                    {
                                        return c.Equals(car.City, StringComparison.OrdinalIgnoreCase);
                                    });
                                    if (String.IsNullOrEmpty(tmpCity) && citsArr.Length == 1)
                                        car.City = citsArr[0];
                                }
                            }
                            string regions = "";
                            // Illinois calls a separate region method that also takes the city;
                            // every other state looks up regions by zip and county only.
                            if (policy.Drivers[0].State == USState.Illinois)
                                regions = terrClient.GetILRegions(TerrVinAccountNumber, PRISATROConstants.StateAbbreviations[(int)policy.Drivers[0].State],
                          car.ZipCode.ToString(), car.County.Trim(), car.City.Trim()).Replace("\"", "");
                            else
                                regions = terrClient.GetRegions(TerrVinAccountNumber, PRISATROConstants.StateAbbreviations[(int)policy.Drivers[0].State],
                            car.ZipCode.ToString(), car.County.Trim());
                            if (!String.IsNullOrEmpty(regions))
                            {
                                string[] resArr = regions.Split(new string[] { "," }, StringSplitOptions.RemoveEmptyEntries);
                                if (resArr.Length > 0)
                                {
                                    List<String> resList = new List<string>(resArr);
                                    string tmpReg = resList.Find(delegate(string r)
                                   {
                                       return r.Equals(car.Region, StringComparison.OrdinalIgnoreCase);
                                   });
                                    if (String.IsNullOrEmpty(tmpReg) && resArr.Length == 1)
                                        car.Region = resArr[0];
                                }
                            }
                        }
                    }
                }
            }
        }

        #endregion


    }
}
