using System.Collections.Generic;
using PRISATRO.Utilities;

namespace PRISATRO.Insurance
{
    /// <summary>
    /// An auto policy as the VIN and territory normalizers see it: its cars and its drivers (the first
    /// driver supplies the garaging state, county and city).
    /// </summary>
    public class AUPolicy
    {
        public List<AUCar> Cars { get; set; } = new List<AUCar>();
        public List<AUDriver> Drivers { get; set; } = new List<AUDriver>();
    }

    public class AUDriver
    {
        public USState State { get; set; }
        public string County { get; set; }
        public string City { get; set; }
    }

    /// <summary>
    /// A car with the rating details the VIN service supplies (codes as VehicleUtility's tables give them).
    /// </summary>
    public class AUCar
    {
        public string VIN { get; set; }
        public int Year { get; set; }
        public string Maker { get; set; }
        public string Model { get; set; }
        public int ISOSymbol { get; set; }
        public string ISOVSR { get; set; }
        public int UniqueSymCode { get; set; }
        public string ModelCode { get; set; }
        public string ModelGroupCode { get; set; }
        public string ISOBodyType { get; set; }
        public int ISOLiabSymbol { get; set; }
        public int ISOLiabSymbol2008 { get; set; }
        public int ISOLiabSymbol2010 { get; set; }
        public int ISOLiabSymbol2012 { get; set; }
        public string RAPALiabilitySymbol { get; set; }
        public string RAPAGALiabilitySymbol { get; set; }
        public string RAPASymbol { get; set; }
        public string RAPAGASymbol { get; set; }
        public string AntiTheft { get; set; }
        public string AntiLock { get; set; }
        public string BodyType { get; set; }
        public bool Convertible { get; set; }
        public bool ExtendedCab { get; set; }
        public bool Hatchback { get; set; }
        public int NumOfDoors { get; set; }
        public string VehicleType { get; set; }
        public int NumOfCyl { get; set; }
        public string FuelType { get; set; }
        public bool FrontWD { get; set; }
        public bool FourWheelDrive { get; set; }
        public bool Turbo { get; set; }
        public string PassSeatRestraint { get; set; }
        public string AirBags { get; set; }
        public string TruckSize { get; set; }
        public double MSRP { get; set; }
        public int ZipCode { get; set; }
        public string County { get; set; }
        public string City { get; set; }
        public string Region { get; set; }
    }
}
