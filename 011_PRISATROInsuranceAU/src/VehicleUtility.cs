/*
 * Maps the loosely worded text fields of a VIN service result onto a car's coded fields. Each
 * descriptive value is looked up in a string table, and the position it is found at selects a code
 * from a parallel code table. Small converter methods then turn those codes into the car's vehicle
 * type, door count, turbo, restraint, air bag and truck size flags.
 * TranslateVinServiceDataToVehicle runs this chain, and it copies the rating symbols directly. It
 * writes nothing unless the service marked the VIN valid.
 */
using System;
using PRISATRO.Utilities;
using PRISATRO.Insurance;
using PRISATRO.Insurance.AU.TerritoryService;
using PRISATRO.Insurance.AU.VinService;
namespace PRISATRO.Insurance.AU
{
    public sealed class VehicleUtility
    {
        /// <summary>
        /// Matched by position: the found index is cast straight to VinHelpSecurity, so the enum's
        /// numeric values must follow this order.
        /// </summary>
        public static readonly string[] VinHelpSecurityStrings = new string[]{
        "pass key",
        "anti-theft device",
        "none",
        "unknown",
        "passive engine immobilizer",
        "passive sentry key",
        "active keyless",
        "active alarm",
        "immobilizer, keyless and alarm",
        "keyless and alarm",
        "sentry key, keyless and alarm",
        "immobilizer and keyless",
        "sentry key and keyless",
        "immobilizer and alarm",
        "immobilizer",
        "sentry key and alarm",
        "other"
        };
        /// <summary>
        /// The found index is cast to VinHelpAbs, so this order must match that enum's values; only
        /// the first three entries lead to distinct anti-lock codes.
        /// </summary>
        public static readonly string[] VinHelpAbsStrings = new string[]{
        "not avail.",
        "4 wheel standard",
        "rear only standard",
        "abs standard",
        "4 wheel optional",
        "rear only optional",
        "abs optional"
        };
        /// <summary>
        /// Parallel to VinHelpBodyTypeCodes: the index where a description is found selects the
        /// code at the same position, so the two arrays must be edited together.
        /// </summary>
        public static readonly string[] VinHelpBodyTypeStrings = new string[]{
        "sedan 2dr",
        "formal hardtop 2dr",
        "hatchback 2dr",
        "liftback 3dr",
        "pillard hardtop 2dr",
        "hardtop 2dr",
        "2dr wagon/sport utility",
        "runabout 3dr",
        "3dr extended cab",
        "3dr extended cab & chassis",
        "sedan 4dr",
        "4dr extended cab",
        "4dr extended cab & chassis",
        "hatchback 4dr",
        "liftback 5dr",
        "pillard hardtop 4dr",
        "hardtop 4dr",
        "4dr wagon/sport utility",
        "sedan 5dr",
        "8 passenger sport van",
        "auto carrier",
        "ambulance",
        "armored truck",
        "bus",
        "cab & chassis",
        "conventional cab",
        "cargo van",
        "crew chassis",
        "club chassis",
        "concrete or transit mixer",
        "coupe",
        "crane",
        "super cab/chassis pickup",
        "custom pickup",
        "convertible",
        "cargo cutaway",
        "dump truck",
        "tractor truck",
        "extended cargo van",
        "extended sport van",
        "extended van",
        "extended window van",
        "flat-bed or platform",
        "forward control",
        "fire truck",
        "garbage or refuse",
        "gliders",
        "grain",
        "hatchback",
        "hopper",
        "hearse",
        "hardtop",
        "incomplete chassis",
        "incomplete extended van",
        "liftback",
        "logger",
        "suburban & carry all",
        "limousine",
        "motorized home",
        "multi-purpose",
        "maxi-van",
        "motorized cutaway",
        "notchback",
        "club cab pickup",
        "parcel delivery",
        "pickup",
        "pickup with camper",
        "panel",
        "super cab pickup",
        "roadster",
        "one seat",
        "two seat",
        "sport hatchback",
        "sport coupe",
        "sedan",
        "step van",
        "sport pickup",
        "stake or rack",
        "sport van",
        "station wagon",
        "tilt cab",
        "tilt tandem",
        "tandem",
        "tank",
        "tractor truck",
        "utility",
        "van camper",
        "display van",
        "van",
        "vanette",
        "window van",
        "tow truck wrecker",
        "wide wheel wagon",
        "travelall",
        "cutaway",
        "crew pickup"
        };
        /// <summary>
        /// Codes chosen by position from VinHelpBodyTypeStrings; index 0, "2D", is what a car gets
        /// when no body type is reported.
        /// </summary>
        public static readonly string[] VinHelpBodyTypeCodes = new string[]{
        "2D",
        "2F",
        "2H",
        "2L",
        "2P",
        "2T",
        "2W",
        "3D",
        "3B",
        "3C",
        "4D",
        "4B",
        "4C",
        "4H",
        "4L",
        "4P",
        "4T",
        "4W",
        "5D",
        "8V",
        "AC",
        "AM",
        "AR",
        "BU",
        "CB",
        "CC",
        "CG",
        "CH",
        "CL",
        "CM",
        "CP",
        "CR",
        "CS",
        "CU",
        "CV",
        "CY",
        "DP",
        "DS",
        "EC",
        "ES",
        "EV",
        "EW",
        "FB",
        "FC",
        "FT",
        "GG",
        "GL",
        "GN",
        "HB",
        "HO",
        "HR",
        "HT",
        "IC",
        "IE",
        "LB",
        "LG",
        "LL",
        "LM",
        "MH",
        "MP",
        "MV",
        "MY",
        "NB",
        "PC",
        "PD",
        "PK",
        "PM",
        "PN",
        "PS",
        "RD",
        "S1",
        "S2",
        "SB",
        "SC",
        "SD",
        "SN",
        "SP",
        "ST",
        "SV",
        "SW",
        "TB",
        "TL",
        "TM",
        "TN",
        "TR",
        "UT",
        "VC",
        "VD",
        "VN",
        "VT",
        "VW",
        "WK",
        "WW",
        "XT",
        "YY",
        "CW"
        };
        /// <summary>
        /// Parallel to VinHelpFuelTypeCodes; "gas" and "gasoline" sit at separate positions and get
        /// different codes, "G" and "C".
        /// </summary>
        public static readonly string[] VinHelpFuelTypeStrings = new string[]{
        "gas",
        "gasoline",
        "diesel",
        "electric",
        "flexible",
        "ethanol",
        "methanol",
        "natural gas",
        "propane",
        "hybrid"
        };
        public static readonly string[] VinHelpFuelTypeCodes = new string[] {
        "G",
        "C",
        "D",
        "E",
        "F",
        "H",
        "M",
        "N",
        "P",
        "B",
        };
        /// <summary>
        /// Parallel to VinHelpCarbCodes; the trailing empty entry pairs with an empty code, and
        /// that pair is used when no carburetor value is reported.
        /// </summary>
        public static readonly string[] VinHelpCarbStrings = new string[]{
        "1 bbl. lower hp", 
        "1 bbl. higher hp", 
        "1 bbl. turbo", 
        "1 bbl. turbo low hp", 
        "1 bbl. turbo high hp", 
        "fuel injected", 
        "1 bbl. elect. controlled", 
        "high performance", 
        "2 bbl. lower hp", 
        "2 bbl. higher hp", 
        "2 bbl. turbo", 
        "2 bbl. turbo low hp", 
        "2 bbl. turbo high hp", 
        "2 bbl. elect. controlled", 
        "elect. controlled", 
        "3 bbl. elect. controlled", 
        "3 bbl. lower hp", 
        "turbo fuel injected", 
        "3 bbl. higher hp", 
        "3 bbl. turbo", 
        "3 bbl. turbo low hp", 
        "3 bbl. turbo high hp", 
        "turbocharged", 
        "supercharged", 
        "",
        };
        /// <summary>
        /// Codes picked by position; TurboFromCarbCode treats C, D, E, L, M, N, T, V, W, X, Y and Z
        /// as turbo or supercharged, matching the descriptions at those positions.
        /// </summary>
        public static readonly string[] VinHelpCarbCodes = new string[]{
        "A", 
        "B", 
        "C", 
        "D", 
        "E", 
        "F", 
        "G", 
        "H", 
        "J", 
        "K", 
        "L", 
        "M", 
        "N", 
        "P", 
        "Q", 
        "R", 
        "S", 
        "T", 
        "U", 
        "V", 
        "W", 
        "X", 
        "Y", 
        "Z", 
        "", 
        };
        /// <summary>
        /// Parallel to VinHelpRestraintCodes; the lookup compares against each entry with its
        /// commas replaced by spaces.
        /// </summary>
        public static readonly string[] VinHelpRestraintStrings = new string[]{
        "active (manual on both sides)",
        "passive (auto on both sides)",
        "driver air bag, passenger manual belts",
        "driver air bag, passenger auto belts",
        "driver air bag, passenger unknown",
        "air bags both sides, belts unknown",
        "air bags both sides, manual belts",
        "air bags both sides, auto belts",
        "dual air bags front and side/belts unknown",
        "dual air bags front, head and sides/belts unknown",
        "dual air bags front, head and sides/passive belts",
        "dual air bags front and sides/passive belts",
        "dual air bags front and sides/active belts",
        "dual air bags front, head and sides/active belts",
        "dual air bags front and side/active belts w/auto passenger sensor",
        "dual air bags front, head and side/active belts w/auto passenger sensor",
        "dual air bags front/active belts/rear passenger side air bag",
        "dual air bags front/active belts w/passenger side cutoff switch",
        "dual air bags front, head and side/active belts/rear dual side air bags",
        "dual air bags front, head and side/active belts w/auto passenger sensor/rear dual side air bags",
        "dual air bags front/side air bag, driver side only/active belts",
        "dual air bags front/side air bag w/passenger deactivation switch/active belts",
        "dual air bags front and head w/passenger sensor/active belts",
        "dual air bags front w/passenger sensor/active belts",
        "dual air bags front, head and side/rear head air bags/active belts"
        };
        /// <summary>
        /// Index 0, "A", is the fallback when nothing matches, which gives no seat restraint and no
        /// air bags.
        /// </summary>
        public static readonly string[] VinHelpRestraintCodes = new string[]{
        "A",
        "P",
        "M",
        "D",
        "B",
        "C",
        "E",
        "F",
        "G",
        "H",
        "I",
        "J",
        "K",
        "L",
        "R",
        "S",
        "T",
        "U",
        "V",
        "W",
        "X",
        "Y",
        "3",
        "4",
        "7",
        };
        /// <summary>
        /// Parallel to VinHelpTonRatingCodes; only the first four codes get their own truck size.
        /// </summary>
        public static readonly string[] VinHelpTonRatingStrings = new string[] {
        "1/4 ton",
        "1/2 ton",
        "3/4 ton",
        "1 ton",
        "1 1/2 ton",
        "1 3/4 ton",
        "2 ton",
        "2 1/2 ton",
        "3 ton",
        "3 1/2 ton",
        "4 ton",
        "4 1/2 ton",
        "5 ton",
        "6 ton",
        "7 ton",
        "8 ton",
        "9 ton",
        "10 tons & over"
        };
        public static readonly string[] VinHelpTonRatingCodes = new string[]{
        "A", 
        "B", 
        "C", 
        "D", 
        "E", 
        "F", 
        "G", 
        "H", 
        "I", 
        "J", 
        "K", 
        "L", 
        "M", 
        "N", 
        "O", 
        "P", 
        "Q", 
        "R", 
        " ",
        };
        #region Conversion functions
        /// <summary>
        /// Later checks override earlier ones; the result starts as "C". It becomes "U" for the
        /// utility codes, then "V" for vans, "S" for station wagon and "T" for trucks. The input is
        /// upper-cased and trimmed first, so " sw" gives "S"; a null input throws.
        /// </summary>
        public static string VehicleTypeFromBodyType(string bodyType)
        {
            bodyType = bodyType.ToUpper().Trim();
            string vehicleType = "C";
            if (bodyType == "2W" || bodyType == "4W" || bodyType == "S1" || bodyType == "S2" || bodyType == "UT")
                vehicleType = "U";
            else
                vehicleType = "C";
            // The van list shares no code with the utility list, so this step never undoes a "U".
            if (bodyType == "VC" || bodyType == "VD" || bodyType == "VN" || bodyType == "VT" || bodyType == "VW" || bodyType == "SN" || bodyType == "8V" || bodyType == "CG" || bodyType == "EC" || bodyType == "ES" || bodyType == "EV" || bodyType == "EW" || bodyType == "HR" || bodyType == "IE" || bodyType == "IC" || bodyType == "MP" || bodyType == "MV" || bodyType == "SV")
                vehicleType = "V";
            else if (bodyType == "SW")
                vehicleType = "S";

            if (bodyType == "AC" || bodyType == "AM" || bodyType == "AR" || bodyType == "BU" || bodyType == "CB" || bodyType == "CC" || bodyType == "CH" || bodyType == "CL" || bodyType == "CM" || bodyType == "CR" || bodyType == "CS" || bodyType == "CU" || bodyType == "CY" || bodyType == "DP" || bodyType == "DS" || bodyType == "FB" || bodyType == "FC" || bodyType == "FT" || bodyType == "GG" || bodyType == "GL" || bodyType == "GN")
                vehicleType = "T";
            if (bodyType == "HO" || bodyType == "LB" || bodyType == "LG" || bodyType == "LL" || bodyType == "MH" || bodyType == "MY" || bodyType == "PC" || bodyType == "PD" || bodyType == "PK" || bodyType == "PM" || bodyType == "CW"
               || bodyType == "PK" || bodyType == "PM" || bodyType == "CW" || bodyType == "PK" || bodyType == "PM" || bodyType == "CW" || bodyType == "PK" || bodyType == "PM" || bodyType == "CW" || bodyType == "PK" || bodyType == "PM" || bodyType == "CW"
               || bodyType == "PN" || bodyType == "PS" || bodyType == "SP" || bodyType == "ST" || bodyType == "TB" || bodyType == "TL" || bodyType == "TM" || bodyType == "TN" || bodyType == "TR" || bodyType == "WK" || bodyType == "WW"
               || bodyType == "XT" || bodyType == "YY" || bodyType == "3B" || bodyType == "3C" || bodyType == "4B" || bodyType == "4C")
                vehicleType = "T";
            return vehicleType;
        }
        /// <summary>
        /// Matching is exact and case-sensitive with no trimming; any code not listed, including
        /// lower case, gives 2. For example, "4L" gives 5 and "2L" gives 3.
        /// </summary>
        public static int NumDoorsFromBodyType(string bodyType)
        {
            switch (bodyType)
            {
                case "2D":
                    return 2;
                case "2F":
                    return 2;
                case "2H":
                    return 2;
                case "2L":
                    return 3;
                case "2P":
                    return 2;
                case "2T":
                    return 2;
                case "2W":
                    return 2;
                case "3D":
                    return 3;
                case "3B":
                    return 3;
                case "3C":
                    return 3;
                case "4B":
                    return 4;
                case "4C":
                    return 4;
                case "4D":
                    return 4;
                case "4H":
                    return 4;
                case "4L":
                    return 5;
                case "4P":
                    return 4;
                case "4T":
                    return 4;
                case "4W":
                    return 4;
                case "5D":
                    return 5;
                case "CP":
                    return 2;
                case "CV":
                    return 2;
                case "SW":
                    return 4;
                default:
                    return 2;
            }
        }
        /// <summary>
        /// Returns true only for the listed carb codes; an empty code, used when no carburetor is
        /// reported, gives false.
        /// </summary>
        public static bool TurboFromCarbCode(string carbCode)
        {
            if (carbCode == "C" || carbCode == "D" || carbCode == "E" || 
                carbCode == "L" || carbCode == "M" || carbCode == "N" || 
                carbCode == "T" || carbCode == "V" || carbCode == "W" || 
                carbCode == "X" || carbCode == "Y" || carbCode == "Z")
                return true;
            else
                return false;
        }
        /// <summary>
        /// Only "A" and unlisted codes give "N", so "P" and "M" give "B" here even though
        /// AirBagsFromRestraintType treats them differently.
        /// </summary>
        public static string RestraintFromRestraintType(string resType)
        {
            if (resType == "A")
                return "N";
            else if (resType == "B" || resType == "D")
                return "D";
            else if (resType == "C" || resType == "E" || resType == "F" ||
                resType == "G" || resType == "H" || resType == "I" || 
                resType == "J" || resType == "K" || resType == "L" || 
                resType == "M" || resType == "P" || resType == "R" || 
                resType == "S" || resType == "T" || resType == "U" || 
                resType == "V" || resType == "W" || resType == "X" || 
                resType == "Y" || resType == "3" || resType == "4" || 
                resType == "7")
                return "B";
            else
                return "N";
        }
        /// <summary>
        /// "A" and "P" give "N", "M", "D" and "B" give "D", and the remaining listed codes give
        /// "B". For example, "driver air bag, passenger manual belts" maps to "M", which gives air
        /// bags "D" but restraint "B".
        /// </summary>
        public static string AirBagsFromRestraintType(string resType)
        {
            if (resType == "A" || resType == "P")
                return "N";
            else if (resType == "M" || resType == "D" || resType == "B")
                return "D";
            else if (resType == "C" || resType == "E" || resType == "F" ||
                resType == "G" || resType == "H" || resType == "I" || 
                resType == "J" || resType == "K" || resType == "L" || 
                resType == "R" || resType == "S" || resType == "T" || 
                resType == "U" || resType == "V" || resType == "W" || 
                resType == "X" || resType == "Y" || resType == "3" || 
                resType == "4" || resType == "7")
                return "B";
            else
                return "N";
        }
        /// <summary>
        /// A to C give "1" to "3", D gives "F", a single space gives "2", and every other code
        /// gives "O".
        /// </summary>
        public static string TruckSizeFromTonRating(string tonRating)
        {
            switch (tonRating)
            {
                case "A":
                    return "1";
                case "B":
                    return "2";
                case "C":
                    return "3";
                case "D":
                    return "F";
                case " ":
                    return "2";
                default:
                    return "O";
            }
        }
        /// <summary>
        /// Exact, case-sensitive match on the seven hatchback and liftback codes.
        /// </summary>
        public static bool HatchbackFromBodyType(string bodyType)
        {
            return (bodyType == "2H" || bodyType == "2L" || bodyType == "4H" ||
                bodyType == "4L" || bodyType == "HB" || 
                bodyType == "LB" || bodyType == "SB");
        }
        /// <summary>
        /// Exact, case-sensitive match on the five chassis and pickup codes treated as extended
        /// cab.
        /// </summary>
        public static bool ExtendedCabFromBodyType(string bodyType)
        {
            return (bodyType == "CH" || bodyType == "CL" || bodyType == "CS" || 
                bodyType == "PC" || bodyType == "PS");
        }
        #endregion
        /// <summary>
        /// Throws ArgumentNullException for either null argument, even when the VIN would be
        /// invalid.
        /// </summary>
        public static void TranslateVinServiceDataToVehicle(
            VehicleData vehicleData, AUCar vehicle)
        {
            if (vehicleData == null)
                throw new ArgumentNullException("vehicleData", "vehicleData cannot be null");
            if (vehicle == null)
                throw new ArgumentNullException("vehicle", "vehicle cannot be null");

            // An invalid VIN leaves every field of the vehicle unchanged.
            if (vehicleData.VINValid)
            {
                vehicle.Year = vehicleData.YearModel;
                vehicle.Maker = vehicleData.Maker;
                // A null or whitespace-only model falls back to the maker that was just assigned.
                vehicle.Model =
                    (vehicleData.Model != null &&
                    !string.IsNullOrEmpty(vehicleData.Model.Trim())) ? vehicleData.Model : vehicle.Maker;
                vehicle.ISOSymbol = PRISATROConvert.ToInt32(vehicleData.ISOSymbol, 0);
                vehicle.ISOVSR = vehicleData.VSR;
                vehicle.UniqueSymCode = PRISATROConvert.ToInt32(vehicleData.UniqueSymCode, PRISATROConstants.InvalidNum);
                vehicle.ModelCode = vehicleData.ModelCode;
                vehicle.ModelGroupCode = vehicleData.ModelGroup;
                vehicle.ISOBodyType = vehicleData.ISOBodyType;
                // Expects entries like "2006=12;2010=15", which set ISOLiabSymbol to 12 and
                // ISOLiabSymbol2010 to 15. An entry is applied only when neither converted part
                // equals InvalidNum, and keys other than 2006, 2008, 2010 and 2012 are ignored.
                if (vehicleData.ISOLiabSymbols != null)
                {
                    string[] isoSymbols = vehicleData.ISOLiabSymbols.Split(
                                       new string[] { ";" },
                                       StringSplitOptions.RemoveEmptyEntries);
                    foreach (string symbol in isoSymbols)
                    {
                        string[] symbolYear = symbol.Split(new char[] { '=' });
                        int symbolVal = PRISATROConvert.ToInt32(symbolYear[0], PRISATROConstants.InvalidNum);
                        int yearVal = PRISATROConvert.ToInt32(symbolYear[1], PRISATROConstants.InvalidNum);
                        if (symbolVal != PRISATROConstants.InvalidNum && yearVal != PRISATROConstants.InvalidNum)
                        {
                            // The part before '=' selects the field, and the part after it is
                            // stored.
                            if (symbolVal == 2006)
                                vehicle.ISOLiabSymbol = yearVal;
                            else if (symbolVal == 2008)
                                vehicle.ISOLiabSymbol2008 = yearVal;
                            else if (symbolVal == 2010)
                                vehicle.ISOLiabSymbol2010 = yearVal;
                            else if (symbolVal == 2012)
                                vehicle.ISOLiabSymbol2012 = yearVal;
                        }
                    }


                }

                vehicle.RAPALiabilitySymbol = vehicleData.RAPALiabSymbol;
                vehicle.RAPAGALiabilitySymbol = vehicleData.GRAPALiabSymbol;
                vehicle.RAPASymbol = vehicleData.RAPAPDSymbol;
                vehicle.RAPAGASymbol = vehicleData.GRAPAPDSymbol;
                // Defaults to None, so a missing or unmatched security string leaves AntiTheft
                // "N".
                VinHelpSecurity vinSecurity = VinHelpSecurity.None;
                if (!String.IsNullOrEmpty(vehicleData.SecuritySystem))
                {
                    for (int l = 0; l < VinHelpSecurityStrings.Length; l++)
                    {
                        // Input is lower-cased and trimmed, then compared with the entry after its
                        // commas become spaces. So "Keyless and Alarm" matches, but "immobilizer,
                        // keyless and alarm" only matches if the caller's text already has a space
                        // where the comma was.
                        if (vehicleData.SecuritySystem.ToLower().Trim() ==
                            VinHelpSecurityStrings[l].Replace(",", " "))
                        {
                            vinSecurity = (VinHelpSecurity)l;
                            break;
                        }
                    }
                }

                // The returned index is cast to VinHelpAbs and decides AntiLock below.
                VinHelpAbs vinAbs = VinHelpAbs.NotAvail;
                if (vehicleData.ABS != null)
                    vinAbs = (VinHelpAbs)IndexLib.GetStringIndex(vehicleData.ABS.ToLower().Trim(), VinHelpAbsStrings, 0);

                // convert securty and abs
                vehicle.AntiTheft = "N";
                // Any recognized device other than none or unknown counts as anti-theft "1".
                if (vinSecurity != VinHelpSecurity.None && vinSecurity != VinHelpSecurity.Unknown)
                    vehicle.AntiTheft = "1";

                vehicle.AntiLock = "N";
                // Only standard four-wheel ("A") and rear-only ("R") systems are recorded;
                // optional ones and anything unmatched give "N".
                switch (vinAbs)
                {
                    case VinHelpAbs.NotAvail:
                        vehicle.AntiLock = "N";
                        break;
                    case VinHelpAbs.FourWheelStandard:
                        vehicle.AntiLock = "A";
                        break;
                    case VinHelpAbs.RearOnlyStandard:
                        vehicle.AntiLock = "R";
                        break;
                    default:
                        vehicle.AntiLock = "N";
                        break;
                }

                // A null body type keeps index 0 and so becomes "2D". The vehicle type, door count
                // and the convertible, hatchback and extended cab flags below all derive from this
                // single code.
                int bodyTypeIndex = 0;
                if (vehicleData.BodyType != null)
                    bodyTypeIndex = IndexLib.GetStringIndex(vehicleData.BodyType.ToLower().Trim(), VinHelpBodyTypeStrings, 0);
                vehicle.BodyType = VinHelpBodyTypeCodes[bodyTypeIndex];
                vehicle.VehicleType = VehicleTypeFromBodyType(vehicle.BodyType);
                vehicle.NumOfDoors = NumDoorsFromBodyType(vehicle.BodyType);
                vehicle.NumOfCyl = vehicleData.NumCylinders;
                // Unlike the other lookups, the fuel string is passed as received, without
                // lower-casing or trimming, and its index selects the fuel code from the parallel
                // array.
                VinHelpFuelType fuelTypeIndex = (VinHelpFuelType)IndexLib.GetStringIndex(vehicleData.FuelType, VinHelpFuelTypeStrings, 0);
                vehicle.FuelType = VinHelpFuelTypeCodes[(int)fuelTypeIndex];
                vehicle.FrontWD = vehicleData.FrontWheelDrive;
                vehicle.FourWheelDrive = vehicleData.FourWheelDrive;
                // Starts at the last index, whose empty code makes Turbo false when no carburetor
                // is given.
                int carbIndex = VinHelpCarbStrings.Length - 1;
                if (vehicleData.Carburator != null)
                    carbIndex = IndexLib.GetStringIndex(vehicleData.Carburator.ToLower().Trim(), VinHelpCarbStrings, VinHelpCarbStrings.Length - 1);
                string carbCode = VinHelpCarbCodes[carbIndex];
                vehicle.Turbo = TurboFromCarbCode(carbCode);
                int restraintTypeIndex = 0;
                if (vehicleData.RestraintType != null)
                {
                    // Uses the same comma-to-space comparison as the security lookup; the first
                    // match wins, and no match keeps index 0.
                    for (int l = 0; l < VinHelpRestraintStrings.Length; l++)
                    {
                        if (vehicleData.RestraintType.ToLower().Trim() ==
                            VinHelpRestraintStrings[l].Replace(",", " "))
                        {
                            restraintTypeIndex = l;
                            break;
                        }
                    }
                }
                string resType = VinHelpRestraintCodes[restraintTypeIndex];
               
                vehicle.PassSeatRestraint = RestraintFromRestraintType(resType);
                vehicle.AirBags = AirBagsFromRestraintType(resType);
                // The ton rating is matched as received, and the resulting index picks the code
                // that TruckSizeFromTonRating converts.
                int tonRatingIndex = IndexLib.GetStringIndex(vehicleData.TonRating, VinHelpTonRatingStrings, 0);
                string tonRatingCode = VinHelpTonRatingCodes[tonRatingIndex];
                vehicle.TruckSize = TruckSizeFromTonRating(tonRatingCode);
                // Convertible holds only for the exact "CV" code.
                vehicle.Convertible = vehicle.BodyType == "CV";
                vehicle.Hatchback = HatchbackFromBodyType(vehicle.BodyType);
                vehicle.ExtendedCab = ExtendedCabFromBodyType(vehicle.BodyType);
                vehicle.MSRP = vehicleData.MSRP;
                
            }
        }

    }
}
