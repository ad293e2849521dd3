// The data types and completion events of the VIN service web reference (PRISATRO.Insurance.AU.VinService), as the
// proxy VINHelper.cs and VehicleUtility use them.
namespace PRISATRO.Insurance.AU.VinService {
    using System;
    using System.ComponentModel;
    using System.Xml.Serialization;

    /// <remarks/>
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.vehicledata.example/webservices/VINHelper/")]
    public partial class VehicleData {
        public bool VINValid { get; set; }
        public int YearModel { get; set; }
        public string Maker { get; set; }
        public string Model { get; set; }
        public string ISOSymbol { get; set; }
        public string VSR { get; set; }
        public string UniqueSymCode { get; set; }
        public string ModelCode { get; set; }
        public string ModelGroup { get; set; }
        public string ISOBodyType { get; set; }
        public string ISOLiabSymbols { get; set; }
        public string RAPALiabSymbol { get; set; }
        public string GRAPALiabSymbol { get; set; }
        public string RAPAPDSymbol { get; set; }
        public string GRAPAPDSymbol { get; set; }
        public string SecuritySystem { get; set; }
        public string ABS { get; set; }
        public string BodyType { get; set; }
        public int NumCylinders { get; set; }
        public string FuelType { get; set; }
        public bool FrontWheelDrive { get; set; }
        public bool FourWheelDrive { get; set; }
        public string Carburator { get; set; }
        public string RestraintType { get; set; }
        public string TonRating { get; set; }
        public double MSRP { get; set; }
    }

    /// <remarks/>
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.vehicledata.example/webservices/VINHelper/")]
    public partial class MotoData {
    }

    /// <remarks/>
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.vehicledata.example/webservices/VINHelper/")]
    public partial class ACVData {
    }

    /// <remarks/>
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.vehicledata.example/webservices/VINHelper/")]
    public partial class VehicleDataResponse {
    }

    /// <remarks/>
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.vehicledata.example/webservices/VINHelper/")]
    public partial class MotoDataResponse {
    }

    /// <remarks/>
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.vehicledata.example/webservices/VINHelper/")]
    public partial class ACVResponse {
    }

    public delegate void GetYearModelsCompletedEventHandler(object sender, GetYearModelsCompletedEventArgs e);

    public partial class GetYearModelsCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        private object[] results;
        internal GetYearModelsCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : base(exception, cancelled, userState) {
            this.results = results;
        }
        public string Result {
            get {
                this.RaiseExceptionIfNecessary();
                return ((string)(this.results[0]));
            }
        }
    }

    public delegate void GetMotorcycleYearModelsCompletedEventHandler(object sender, GetMotorcycleYearModelsCompletedEventArgs e);

    public partial class GetMotorcycleYearModelsCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        private object[] results;
        internal GetMotorcycleYearModelsCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : base(exception, cancelled, userState) {
            this.results = results;
        }
        public string Result {
            get {
                this.RaiseExceptionIfNecessary();
                return ((string)(this.results[0]));
            }
        }
    }

    public delegate void GetMakersCompletedEventHandler(object sender, GetMakersCompletedEventArgs e);

    public partial class GetMakersCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        private object[] results;
        internal GetMakersCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : base(exception, cancelled, userState) {
            this.results = results;
        }
        public string Result {
            get {
                this.RaiseExceptionIfNecessary();
                return ((string)(this.results[0]));
            }
        }
    }

    public delegate void GetMotorcycleMakersCompletedEventHandler(object sender, GetMotorcycleMakersCompletedEventArgs e);

    public partial class GetMotorcycleMakersCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        private object[] results;
        internal GetMotorcycleMakersCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : base(exception, cancelled, userState) {
            this.results = results;
        }
        public string Result {
            get {
                this.RaiseExceptionIfNecessary();
                return ((string)(this.results[0]));
            }
        }
    }

    public delegate void GetModelsCompletedEventHandler(object sender, GetModelsCompletedEventArgs e);

    public partial class GetModelsCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        private object[] results;
        internal GetModelsCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : base(exception, cancelled, userState) {
            this.results = results;
        }
        public string Result {
            get {
                this.RaiseExceptionIfNecessary();
                return ((string)(this.results[0]));
            }
        }
    }

    public delegate void GetMotorcycleModelsCompletedEventHandler(object sender, GetMotorcycleModelsCompletedEventArgs e);

    public partial class GetMotorcycleModelsCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        private object[] results;
        internal GetMotorcycleModelsCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : base(exception, cancelled, userState) {
            this.results = results;
        }
        public string Result {
            get {
                this.RaiseExceptionIfNecessary();
                return ((string)(this.results[0]));
            }
        }
    }

    public delegate void GetVINsCompletedEventHandler(object sender, GetVINsCompletedEventArgs e);

    public partial class GetVINsCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        private object[] results;
        internal GetVINsCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : base(exception, cancelled, userState) {
            this.results = results;
        }
        public string Result {
            get {
                this.RaiseExceptionIfNecessary();
                return ((string)(this.results[0]));
            }
        }
    }

    public delegate void GetMotorcycleVINsCompletedEventHandler(object sender, GetMotorcycleVINsCompletedEventArgs e);

    public partial class GetMotorcycleVINsCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        private object[] results;
        internal GetMotorcycleVINsCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : base(exception, cancelled, userState) {
            this.results = results;
        }
        public string Result {
            get {
                this.RaiseExceptionIfNecessary();
                return ((string)(this.results[0]));
            }
        }
    }

    public delegate void GetVehicleDataCompletedEventHandler(object sender, GetVehicleDataCompletedEventArgs e);

    public partial class GetVehicleDataCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        private object[] results;
        internal GetVehicleDataCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : base(exception, cancelled, userState) {
            this.results = results;
        }
        public VehicleData Result {
            get {
                this.RaiseExceptionIfNecessary();
                return ((VehicleData)(this.results[0]));
            }
        }
    }

    public delegate void GetMotorcycleDataCompletedEventHandler(object sender, GetMotorcycleDataCompletedEventArgs e);

    public partial class GetMotorcycleDataCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        private object[] results;
        internal GetMotorcycleDataCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : base(exception, cancelled, userState) {
            this.results = results;
        }
        public MotoData Result {
            get {
                this.RaiseExceptionIfNecessary();
                return ((MotoData)(this.results[0]));
            }
        }
    }

    public delegate void ValidateVINCompletedEventHandler(object sender, ValidateVINCompletedEventArgs e);

    public partial class ValidateVINCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        private object[] results;
        internal ValidateVINCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : base(exception, cancelled, userState) {
            this.results = results;
        }
        public VehicleData Result {
            get {
                this.RaiseExceptionIfNecessary();
                return ((VehicleData)(this.results[0]));
            }
        }
    }

    public delegate void ValidateMotorcycleVINCompletedEventHandler(object sender, ValidateMotorcycleVINCompletedEventArgs e);

    public partial class ValidateMotorcycleVINCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        private object[] results;
        internal ValidateMotorcycleVINCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : base(exception, cancelled, userState) {
            this.results = results;
        }
        public MotoData Result {
            get {
                this.RaiseExceptionIfNecessary();
                return ((MotoData)(this.results[0]));
            }
        }
    }

    public delegate void GetAllVehicleDataCompletedEventHandler(object sender, GetAllVehicleDataCompletedEventArgs e);

    public partial class GetAllVehicleDataCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        private object[] results;
        internal GetAllVehicleDataCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : base(exception, cancelled, userState) {
            this.results = results;
        }
        public VehicleDataResponse Result {
            get {
                this.RaiseExceptionIfNecessary();
                return ((VehicleDataResponse)(this.results[0]));
            }
        }
    }

    public delegate void VehicleLookupByUniqueSymCodeCompletedEventHandler(object sender, VehicleLookupByUniqueSymCodeCompletedEventArgs e);

    public partial class VehicleLookupByUniqueSymCodeCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        private object[] results;
        internal VehicleLookupByUniqueSymCodeCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : base(exception, cancelled, userState) {
            this.results = results;
        }
        public VehicleData Result {
            get {
                this.RaiseExceptionIfNecessary();
                return ((VehicleData)(this.results[0]));
            }
        }
    }

    public delegate void GetAllMotorcycleDataCompletedEventHandler(object sender, GetAllMotorcycleDataCompletedEventArgs e);

    public partial class GetAllMotorcycleDataCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        private object[] results;
        internal GetAllMotorcycleDataCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : base(exception, cancelled, userState) {
            this.results = results;
        }
        public MotoDataResponse Result {
            get {
                this.RaiseExceptionIfNecessary();
                return ((MotoDataResponse)(this.results[0]));
            }
        }
    }

    public delegate void GetACVUpdateDateCompletedEventHandler(object sender, GetACVUpdateDateCompletedEventArgs e);

    public partial class GetACVUpdateDateCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        private object[] results;
        internal GetACVUpdateDateCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : base(exception, cancelled, userState) {
            this.results = results;
        }
        public System.DateTime Result {
            get {
                this.RaiseExceptionIfNecessary();
                return ((System.DateTime)(this.results[0]));
            }
        }
    }

    public delegate void GetACVDataCompletedEventHandler(object sender, GetACVDataCompletedEventArgs e);

    public partial class GetACVDataCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        private object[] results;
        internal GetACVDataCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : base(exception, cancelled, userState) {
            this.results = results;
        }
        public ACVResponse Result {
            get {
                this.RaiseExceptionIfNecessary();
                return ((ACVResponse)(this.results[0]));
            }
        }
    }

}
