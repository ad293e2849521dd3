using PRISATRO.Insurance;
using PRISATRO.Insurance.AU;
using PRISATRO.Insurance.AU.VinService;
using Xunit;

namespace PRISATRO.Insurance.AU.Tests
{
    /// <summary>
    /// The VIN service's answer turned into the car's rating codes (VehicleUtility.TranslateVinServiceDataToVehicle,
    /// which AUDataNormalizer.FixVehicleDataByVIN runs for each car).
    /// </summary>
    public class VinTranslationTests
    {
        [Fact]
        public void ValidVinFillsTheRatingCodes()
        {
            var data = new VehicleData
            {
                VINValid = true, YearModel = 2011, Maker = "Ford", Model = " ", ISOSymbol = "14", UniqueSymCode = "x",
                ISOLiabSymbols = "2008=15;2010=17;1999=3", ABS = "4 Wheel Standard", BodyType = "Sedan 4dr",
                FuelType = "diesel", SecuritySystem = "immobilizer", NumCylinders = 6, FrontWheelDrive = true
            };
            var car = new AUCar();

            VehicleUtility.TranslateVinServiceDataToVehicle(data, car);

            Assert.Equal(2011, car.Year);
            Assert.Equal("Ford", car.Model);
            Assert.Equal(14, car.ISOSymbol);
            Assert.Equal(-1, car.UniqueSymCode);
            Assert.Equal(15, car.ISOLiabSymbol2008);
            Assert.Equal(17, car.ISOLiabSymbol2010);
            Assert.Equal("A", car.AntiLock);
            Assert.Equal("1", car.AntiTheft);
            Assert.Equal("4D", car.BodyType);
            Assert.Equal(4, car.NumOfDoors);
            Assert.Equal("D", car.FuelType);
            Assert.Equal(6, car.NumOfCyl);
            Assert.True(car.FrontWD);
        }

        [Fact]
        public void InvalidVinLeavesTheCarAsItWas()
        {
            var car = new AUCar { Year = 2005, Maker = "Kia", BodyType = "2D" };

            VehicleUtility.TranslateVinServiceDataToVehicle(new VehicleData { VINValid = false, YearModel = 2011, Maker = "Ford" }, car);

            Assert.Equal(2005, car.Year);
            Assert.Equal("Kia", car.Maker);
            Assert.Equal("2D", car.BodyType);
        }
    }
}
