namespace PRISATRO.Insurance.AU.VinService {
    using System;
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.ComponentModel;
    
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Web.Services.WebServiceBindingAttribute(Name="VINHelperSoap", Namespace="http://www.vehicledata.example/webservices/VINHelper/")]
    [System.Xml.Serialization.XmlIncludeAttribute(typeof(ACVData))]
    public partial class VINHelper : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        private System.Threading.SendOrPostCallback GetYearModelsOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetMotorcycleYearModelsOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetMakersOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetMotorcycleMakersOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetModelsOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetMotorcycleModelsOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetVINsOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetMotorcycleVINsOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetVehicleDataOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetMotorcycleDataOperationCompleted;
        
        private System.Threading.SendOrPostCallback ValidateVINOperationCompleted;
        
        private System.Threading.SendOrPostCallback ValidateMotorcycleVINOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetAllVehicleDataOperationCompleted;
        
        private System.Threading.SendOrPostCallback VehicleLookupByUniqueSymCodeOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetAllMotorcycleDataOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetACVUpdateDateOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetACVDataOperationCompleted;
        
        private bool useDefaultCredentialsSetExplicitly;
        
        /// <remarks/>
        public VINHelper() {
            this.Url = global::PRISATRO.Insurance.AU.Properties.Settings.Default.PRISATRO_Insurance_AU_VinService_VINHelper;
            if ((this.IsLocalFileSystemWebService(this.Url) == true)) {
                this.UseDefaultCredentials = true;
                this.useDefaultCredentialsSetExplicitly = false;
            }
            else {
                this.useDefaultCredentialsSetExplicitly = true;
            }
        }
        
        public new string Url {
            get {
                return base.Url;
            }
            set {
                if ((((this.IsLocalFileSystemWebService(base.Url) == true) 
                            && (this.useDefaultCredentialsSetExplicitly == false)) 
                            && (this.IsLocalFileSystemWebService(value) == false))) {
                    base.UseDefaultCredentials = false;
                }
                base.Url = value;
            }
        }
        
        public new bool UseDefaultCredentials {
            get {
                return base.UseDefaultCredentials;
            }
            set {
                base.UseDefaultCredentials = value;
                this.useDefaultCredentialsSetExplicitly = true;
            }
        }
        
        /// <remarks/>
        public event GetYearModelsCompletedEventHandler GetYearModelsCompleted;
        
        /// <remarks/>
        public event GetMotorcycleYearModelsCompletedEventHandler GetMotorcycleYearModelsCompleted;
        
        /// <remarks/>
        public event GetMakersCompletedEventHandler GetMakersCompleted;
        
        /// <remarks/>
        public event GetMotorcycleMakersCompletedEventHandler GetMotorcycleMakersCompleted;
        
        /// <remarks/>
        public event GetModelsCompletedEventHandler GetModelsCompleted;
        
        /// <remarks/>
        public event GetMotorcycleModelsCompletedEventHandler GetMotorcycleModelsCompleted;
        
        /// <remarks/>
        public event GetVINsCompletedEventHandler GetVINsCompleted;
        
        /// <remarks/>
        public event GetMotorcycleVINsCompletedEventHandler GetMotorcycleVINsCompleted;
        
        /// <remarks/>
        public event GetVehicleDataCompletedEventHandler GetVehicleDataCompleted;
        
        /// <remarks/>
        public event GetMotorcycleDataCompletedEventHandler GetMotorcycleDataCompleted;
        
        /// <remarks/>
        public event ValidateVINCompletedEventHandler ValidateVINCompleted;
        
        /// <remarks/>
        public event ValidateMotorcycleVINCompletedEventHandler ValidateMotorcycleVINCompleted;
        
        /// <remarks/>
        public event GetAllVehicleDataCompletedEventHandler GetAllVehicleDataCompleted;
        
        /// <remarks/>
        public event VehicleLookupByUniqueSymCodeCompletedEventHandler VehicleLookupByUniqueSymCodeCompleted;
        
        /// <remarks/>
        public event GetAllMotorcycleDataCompletedEventHandler GetAllMotorcycleDataCompleted;
        
        /// <remarks/>
        public event GetACVUpdateDateCompletedEventHandler GetACVUpdateDateCompleted;
        
        /// <remarks/>
        public event GetACVDataCompletedEventHandler GetACVDataCompleted;
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vehicledata.example/webservices/VINHelper/GetYearModels", RequestNamespace="http://www.vehicledata.example/webservices/VINHelper/", ResponseNamespace="http://www.vehicledata.example/webservices/VINHelper/", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetYearModels(string AccountNumber) {
            object[] results = this.Invoke("GetYearModels", new object[] {
                        AccountNumber});
            return ((string)(results[0]));
        }
        
        /// <remarks/>
        public void GetYearModelsAsync(string AccountNumber) {
            this.GetYearModelsAsync(AccountNumber, null);
        }
        
        /// <remarks/>
        public void GetYearModelsAsync(string AccountNumber, object userState) {
            if ((this.GetYearModelsOperationCompleted == null)) {
                this.GetYearModelsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetYearModelsOperationCompleted);
            }
            this.InvokeAsync("GetYearModels", new object[] {
                        AccountNumber}, this.GetYearModelsOperationCompleted, userState);
        }
        
        private void OnGetYearModelsOperationCompleted(object arg) {
            if ((this.GetYearModelsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetYearModelsCompleted(this, new GetYearModelsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vehicledata.example/webservices/VINHelper/GetMotorcycleYearModels", RequestNamespace="http://www.vehicledata.example/webservices/VINHelper/", ResponseNamespace="http://www.vehicledata.example/webservices/VINHelper/", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetMotorcycleYearModels(string AccountNumber) {
            object[] results = this.Invoke("GetMotorcycleYearModels", new object[] {
                        AccountNumber});
            return ((string)(results[0]));
        }
        
        /// <remarks/>
        public void GetMotorcycleYearModelsAsync(string AccountNumber) {
            this.GetMotorcycleYearModelsAsync(AccountNumber, null);
        }
        
        /// <remarks/>
        public void GetMotorcycleYearModelsAsync(string AccountNumber, object userState) {
            if ((this.GetMotorcycleYearModelsOperationCompleted == null)) {
                this.GetMotorcycleYearModelsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetMotorcycleYearModelsOperationCompleted);
            }
            this.InvokeAsync("GetMotorcycleYearModels", new object[] {
                        AccountNumber}, this.GetMotorcycleYearModelsOperationCompleted, userState);
        }
        
        private void OnGetMotorcycleYearModelsOperationCompleted(object arg) {
            if ((this.GetMotorcycleYearModelsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetMotorcycleYearModelsCompleted(this, new GetMotorcycleYearModelsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vehicledata.example/webservices/VINHelper/GetMakers", RequestNamespace="http://www.vehicledata.example/webservices/VINHelper/", ResponseNamespace="http://www.vehicledata.example/webservices/VINHelper/", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetMakers(string AccountNumber, int YearModel) {
            object[] results = this.Invoke("GetMakers", new object[] {
                        AccountNumber,
                        YearModel});
            return ((string)(results[0]));
        }
        
        /// <remarks/>
        public void GetMakersAsync(string AccountNumber, int YearModel) {
            this.GetMakersAsync(AccountNumber, YearModel, null);
        }
        
        /// <remarks/>
        public void GetMakersAsync(string AccountNumber, int YearModel, object userState) {
            if ((this.GetMakersOperationCompleted == null)) {
                this.GetMakersOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetMakersOperationCompleted);
            }
            this.InvokeAsync("GetMakers", new object[] {
                        AccountNumber,
                        YearModel}, this.GetMakersOperationCompleted, userState);
        }
        
        private void OnGetMakersOperationCompleted(object arg) {
            if ((this.GetMakersCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetMakersCompleted(this, new GetMakersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vehicledata.example/webservices/VINHelper/GetMotorcycleMakers", RequestNamespace="http://www.vehicledata.example/webservices/VINHelper/", ResponseNamespace="http://www.vehicledata.example/webservices/VINHelper/", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetMotorcycleMakers(string AccountNumber, int Year) {
            object[] results = this.Invoke("GetMotorcycleMakers", new object[] {
                        AccountNumber,
                        Year});
            return ((string)(results[0]));
        }
        
        /// <remarks/>
        public void GetMotorcycleMakersAsync(string AccountNumber, int Year) {
            this.GetMotorcycleMakersAsync(AccountNumber, Year, null);
        }
        
        /// <remarks/>
        public void GetMotorcycleMakersAsync(string AccountNumber, int Year, object userState) {
            if ((this.GetMotorcycleMakersOperationCompleted == null)) {
                this.GetMotorcycleMakersOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetMotorcycleMakersOperationCompleted);
            }
            this.InvokeAsync("GetMotorcycleMakers", new object[] {
                        AccountNumber,
                        Year}, this.GetMotorcycleMakersOperationCompleted, userState);
        }
        
        private void OnGetMotorcycleMakersOperationCompleted(object arg) {
            if ((this.GetMotorcycleMakersCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetMotorcycleMakersCompleted(this, new GetMotorcycleMakersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vehicledata.example/webservices/VINHelper/GetModels", RequestNamespace="http://www.vehicledata.example/webservices/VINHelper/", ResponseNamespace="http://www.vehicledata.example/webservices/VINHelper/", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetModels(string AccountNumber, int YearModel, string Maker) {
            object[] results = this.Invoke("GetModels", new object[] {
                        AccountNumber,
                        YearModel,
                        Maker});
            return ((string)(results[0]));
        }
        
        /// <remarks/>
        public void GetModelsAsync(string AccountNumber, int YearModel, string Maker) {
            this.GetModelsAsync(AccountNumber, YearModel, Maker, null);
        }
        
        /// <remarks/>
        public void GetModelsAsync(string AccountNumber, int YearModel, string Maker, object userState) {
            if ((this.GetModelsOperationCompleted == null)) {
                this.GetModelsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetModelsOperationCompleted);
            }
            this.InvokeAsync("GetModels", new object[] {
                        AccountNumber,
                        YearModel,
                        Maker}, this.GetModelsOperationCompleted, userState);
        }
        
        private void OnGetModelsOperationCompleted(object arg) {
            if ((this.GetModelsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetModelsCompleted(this, new GetModelsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vehicledata.example/webservices/VINHelper/GetMotorcycleModels", RequestNamespace="http://www.vehicledata.example/webservices/VINHelper/", ResponseNamespace="http://www.vehicledata.example/webservices/VINHelper/", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetMotorcycleModels(string AccountNumber, int YearModel, string Maker) {
            object[] results = this.Invoke("GetMotorcycleModels", new object[] {
                        AccountNumber,
                        YearModel,
                        Maker});
            return ((string)(results[0]));
        }
        
        /// <remarks/>
        public void GetMotorcycleModelsAsync(string AccountNumber, int YearModel, string Maker) {
            this.GetMotorcycleModelsAsync(AccountNumber, YearModel, Maker, null);
        }
        
        /// <remarks/>
        public void GetMotorcycleModelsAsync(string AccountNumber, int YearModel, string Maker, object userState) {
            if ((this.GetMotorcycleModelsOperationCompleted == null)) {
                this.GetMotorcycleModelsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetMotorcycleModelsOperationCompleted);
            }
            this.InvokeAsync("GetMotorcycleModels", new object[] {
                        AccountNumber,
                        YearModel,
                        Maker}, this.GetMotorcycleModelsOperationCompleted, userState);
        }
        
        private void OnGetMotorcycleModelsOperationCompleted(object arg) {
            if ((this.GetMotorcycleModelsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetMotorcycleModelsCompleted(this, new GetMotorcycleModelsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vehicledata.example/webservices/VINHelper/GetVINs", RequestNamespace="http://www.vehicledata.example/webservices/VINHelper/", ResponseNamespace="http://www.vehicledata.example/webservices/VINHelper/", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetVINs(string AccountNumber, int YearModel, string Maker, string Model) {
            object[] results = this.Invoke("GetVINs", new object[] {
                        AccountNumber,
                        YearModel,
                        Maker,
                        Model});
            return ((string)(results[0]));
        }
        
        /// <remarks/>
        public void GetVINsAsync(string AccountNumber, int YearModel, string Maker, string Model) {
            this.GetVINsAsync(AccountNumber, YearModel, Maker, Model, null);
        }
        
        /// <remarks/>
        public void GetVINsAsync(string AccountNumber, int YearModel, string Maker, string Model, object userState) {
            if ((this.GetVINsOperationCompleted == null)) {
                this.GetVINsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetVINsOperationCompleted);
            }
            this.InvokeAsync("GetVINs", new object[] {
                        AccountNumber,
                        YearModel,
                        Maker,
                        Model}, this.GetVINsOperationCompleted, userState);
        }
        
        private void OnGetVINsOperationCompleted(object arg) {
            if ((this.GetVINsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetVINsCompleted(this, new GetVINsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vehicledata.example/webservices/VINHelper/GetMotorcycleVINs", RequestNamespace="http://www.vehicledata.example/webservices/VINHelper/", ResponseNamespace="http://www.vehicledata.example/webservices/VINHelper/", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetMotorcycleVINs(string AccountNumber, int YearModel, string Maker, string Model) {
            object[] results = this.Invoke("GetMotorcycleVINs", new object[] {
                        AccountNumber,
                        YearModel,
                        Maker,
                        Model});
            return ((string)(results[0]));
        }
        
        /// <remarks/>
        public void GetMotorcycleVINsAsync(string AccountNumber, int YearModel, string Maker, string Model) {
            this.GetMotorcycleVINsAsync(AccountNumber, YearModel, Maker, Model, null);
        }
        
        /// <remarks/>
        public void GetMotorcycleVINsAsync(string AccountNumber, int YearModel, string Maker, string Model, object userState) {
            if ((this.GetMotorcycleVINsOperationCompleted == null)) {
                this.GetMotorcycleVINsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetMotorcycleVINsOperationCompleted);
            }
            this.InvokeAsync("GetMotorcycleVINs", new object[] {
                        AccountNumber,
                        YearModel,
                        Maker,
                        Model}, this.GetMotorcycleVINsOperationCompleted, userState);
        }
        
        private void OnGetMotorcycleVINsOperationCompleted(object arg) {
            if ((this.GetMotorcycleVINsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetMotorcycleVINsCompleted(this, new GetMotorcycleVINsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vehicledata.example/webservices/VINHelper/GetVehicleData", RequestNamespace="http://www.vehicledata.example/webservices/VINHelper/", ResponseNamespace="http://www.vehicledata.example/webservices/VINHelper/", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public VehicleData GetVehicleData(string AccountNumber, int YearModel, string Maker, string Model, string VIN) {
            object[] results = this.Invoke("GetVehicleData", new object[] {
                        AccountNumber,
                        YearModel,
                        Maker,
                        Model,
                        VIN});
            return ((VehicleData)(results[0]));
        }
        
        /// <remarks/>
        public void GetVehicleDataAsync(string AccountNumber, int YearModel, string Maker, string Model, string VIN) {
            this.GetVehicleDataAsync(AccountNumber, YearModel, Maker, Model, VIN, null);
        }
        
        /// <remarks/>
        public void GetVehicleDataAsync(string AccountNumber, int YearModel, string Maker, string Model, string VIN, object userState) {
            if ((this.GetVehicleDataOperationCompleted == null)) {
                this.GetVehicleDataOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetVehicleDataOperationCompleted);
            }
            this.InvokeAsync("GetVehicleData", new object[] {
                        AccountNumber,
                        YearModel,
                        Maker,
                        Model,
                        VIN}, this.GetVehicleDataOperationCompleted, userState);
        }
        
        private void OnGetVehicleDataOperationCompleted(object arg) {
            if ((this.GetVehicleDataCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetVehicleDataCompleted(this, new GetVehicleDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vehicledata.example/webservices/VINHelper/GetMotorcycleData", RequestNamespace="http://www.vehicledata.example/webservices/VINHelper/", ResponseNamespace="http://www.vehicledata.example/webservices/VINHelper/", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public MotoData GetMotorcycleData(string AccountNumber, int YearModel, string Maker, string Model, string VIN) {
            object[] results = this.Invoke("GetMotorcycleData", new object[] {
                        AccountNumber,
                        YearModel,
                        Maker,
                        Model,
                        VIN});
            return ((MotoData)(results[0]));
        }
        
        /// <remarks/>
        public void GetMotorcycleDataAsync(string AccountNumber, int YearModel, string Maker, string Model, string VIN) {
            this.GetMotorcycleDataAsync(AccountNumber, YearModel, Maker, Model, VIN, null);
        }
        
        /// <remarks/>
        public void GetMotorcycleDataAsync(string AccountNumber, int YearModel, string Maker, string Model, string VIN, object userState) {
            if ((this.GetMotorcycleDataOperationCompleted == null)) {
                this.GetMotorcycleDataOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetMotorcycleDataOperationCompleted);
            }
            this.InvokeAsync("GetMotorcycleData", new object[] {
                        AccountNumber,
                        YearModel,
                        Maker,
                        Model,
                        VIN}, this.GetMotorcycleDataOperationCompleted, userState);
        }
        
        private void OnGetMotorcycleDataOperationCompleted(object arg) {
            if ((this.GetMotorcycleDataCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetMotorcycleDataCompleted(this, new GetMotorcycleDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vehicledata.example/webservices/VINHelper/ValidateVIN", RequestNamespace="http://www.vehicledata.example/webservices/VINHelper/", ResponseNamespace="http://www.vehicledata.example/webservices/VINHelper/", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public VehicleData ValidateVIN(string AccountNumber, string VIN) {
            object[] results = this.Invoke("ValidateVIN", new object[] {
                        AccountNumber,
                        VIN});
            return ((VehicleData)(results[0]));
        }
        
        /// <remarks/>
        public void ValidateVINAsync(string AccountNumber, string VIN) {
            this.ValidateVINAsync(AccountNumber, VIN, null);
        }
        
        /// <remarks/>
        public void ValidateVINAsync(string AccountNumber, string VIN, object userState) {
            if ((this.ValidateVINOperationCompleted == null)) {
                this.ValidateVINOperationCompleted = new System.Threading.SendOrPostCallback(this.OnValidateVINOperationCompleted);
            }
            this.InvokeAsync("ValidateVIN", new object[] {
                        AccountNumber,
                        VIN}, this.ValidateVINOperationCompleted, userState);
        }
        
        private void OnValidateVINOperationCompleted(object arg) {
            if ((this.ValidateVINCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ValidateVINCompleted(this, new ValidateVINCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vehicledata.example/webservices/VINHelper/ValidateMotorcycleVIN", RequestNamespace="http://www.vehicledata.example/webservices/VINHelper/", ResponseNamespace="http://www.vehicledata.example/webservices/VINHelper/", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public MotoData ValidateMotorcycleVIN(string AccountNumber, string VIN) {
            object[] results = this.Invoke("ValidateMotorcycleVIN", new object[] {
                        AccountNumber,
                        VIN});
            return ((MotoData)(results[0]));
        }
        
        /// <remarks/>
        public void ValidateMotorcycleVINAsync(string AccountNumber, string VIN) {
            this.ValidateMotorcycleVINAsync(AccountNumber, VIN, null);
        }
        
        /// <remarks/>
        public void ValidateMotorcycleVINAsync(string AccountNumber, string VIN, object userState) {
            if ((this.ValidateMotorcycleVINOperationCompleted == null)) {
                this.ValidateMotorcycleVINOperationCompleted = new System.Threading.SendOrPostCallback(this.OnValidateMotorcycleVINOperationCompleted);
            }
            this.InvokeAsync("ValidateMotorcycleVIN", new object[] {
                        AccountNumber,
                        VIN}, this.ValidateMotorcycleVINOperationCompleted, userState);
        }
        
        private void OnValidateMotorcycleVINOperationCompleted(object arg) {
            if ((this.ValidateMotorcycleVINCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ValidateMotorcycleVINCompleted(this, new ValidateMotorcycleVINCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vehicledata.example/webservices/VINHelper/GetAllVehicleData", RequestNamespace="http://www.vehicledata.example/webservices/VINHelper/", ResponseNamespace="http://www.vehicledata.example/webservices/VINHelper/", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public VehicleDataResponse GetAllVehicleData(string AccountNumber, int YearModel, string Maker, string Model) {
            object[] results = this.Invoke("GetAllVehicleData", new object[] {
                        AccountNumber,
                        YearModel,
                        Maker,
                        Model});
            return ((VehicleDataResponse)(results[0]));
        }
        
        /// <remarks/>
        public void GetAllVehicleDataAsync(string AccountNumber, int YearModel, string Maker, string Model) {
            this.GetAllVehicleDataAsync(AccountNumber, YearModel, Maker, Model, null);
        }
        
        /// <remarks/>
        public void GetAllVehicleDataAsync(string AccountNumber, int YearModel, string Maker, string Model, object userState) {
            if ((this.GetAllVehicleDataOperationCompleted == null)) {
                this.GetAllVehicleDataOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetAllVehicleDataOperationCompleted);
            }
            this.InvokeAsync("GetAllVehicleData", new object[] {
                        AccountNumber,
                        YearModel,
                        Maker,
                        Model}, this.GetAllVehicleDataOperationCompleted, userState);
        }
        
        private void OnGetAllVehicleDataOperationCompleted(object arg) {
            if ((this.GetAllVehicleDataCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetAllVehicleDataCompleted(this, new GetAllVehicleDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vehicledata.example/webservices/VINHelper/VehicleLookupByUniqueSymCode", RequestNamespace="http://www.vehicledata.example/webservices/VINHelper/", ResponseNamespace="http://www.vehicledata.example/webservices/VINHelper/", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public VehicleData VehicleLookupByUniqueSymCode(string AccountNumber, int uniqueSymCode) {
            object[] results = this.Invoke("VehicleLookupByUniqueSymCode", new object[] {
                        AccountNumber,
                        uniqueSymCode});
            return ((VehicleData)(results[0]));
        }
        
        /// <remarks/>
        public void VehicleLookupByUniqueSymCodeAsync(string AccountNumber, int uniqueSymCode) {
            this.VehicleLookupByUniqueSymCodeAsync(AccountNumber, uniqueSymCode, null);
        }
        
        /// <remarks/>
        public void VehicleLookupByUniqueSymCodeAsync(string AccountNumber, int uniqueSymCode, object userState) {
            if ((this.VehicleLookupByUniqueSymCodeOperationCompleted == null)) {
                this.VehicleLookupByUniqueSymCodeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnVehicleLookupByUniqueSymCodeOperationCompleted);
            }
            this.InvokeAsync("VehicleLookupByUniqueSymCode", new object[] {
                        AccountNumber,
                        uniqueSymCode}, this.VehicleLookupByUniqueSymCodeOperationCompleted, userState);
        }
        
        private void OnVehicleLookupByUniqueSymCodeOperationCompleted(object arg) {
            if ((this.VehicleLookupByUniqueSymCodeCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.VehicleLookupByUniqueSymCodeCompleted(this, new VehicleLookupByUniqueSymCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vehicledata.example/webservices/VINHelper/GetAllMotorcycleData", RequestNamespace="http://www.vehicledata.example/webservices/VINHelper/", ResponseNamespace="http://www.vehicledata.example/webservices/VINHelper/", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public MotoDataResponse GetAllMotorcycleData(string AccountNumber, int YearModel, string Maker, string Model) {
            object[] results = this.Invoke("GetAllMotorcycleData", new object[] {
                        AccountNumber,
                        YearModel,
                        Maker,
                        Model});
            return ((MotoDataResponse)(results[0]));
        }
        
        /// <remarks/>
        public void GetAllMotorcycleDataAsync(string AccountNumber, int YearModel, string Maker, string Model) {
            this.GetAllMotorcycleDataAsync(AccountNumber, YearModel, Maker, Model, null);
        }
        
        /// <remarks/>
        public void GetAllMotorcycleDataAsync(string AccountNumber, int YearModel, string Maker, string Model, object userState) {
            if ((this.GetAllMotorcycleDataOperationCompleted == null)) {
                this.GetAllMotorcycleDataOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetAllMotorcycleDataOperationCompleted);
            }
            this.InvokeAsync("GetAllMotorcycleData", new object[] {
                        AccountNumber,
                        YearModel,
                        Maker,
                        Model}, this.GetAllMotorcycleDataOperationCompleted, userState);
        }
        
        private void OnGetAllMotorcycleDataOperationCompleted(object arg) {
            if ((this.GetAllMotorcycleDataCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetAllMotorcycleDataCompleted(this, new GetAllMotorcycleDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vehicledata.example/webservices/VINHelper/GetACVUpdateDate", RequestNamespace="http://www.vehicledata.example/webservices/VINHelper/", ResponseNamespace="http://www.vehicledata.example/webservices/VINHelper/", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.DateTime GetACVUpdateDate() {
            object[] results = this.Invoke("GetACVUpdateDate", new object[0]);
            return ((System.DateTime)(results[0]));
        }
        
        /// <remarks/>
        public void GetACVUpdateDateAsync() {
            this.GetACVUpdateDateAsync(null);
        }
        
        /// <remarks/>
        public void GetACVUpdateDateAsync(object userState) {
            if ((this.GetACVUpdateDateOperationCompleted == null)) {
                this.GetACVUpdateDateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetACVUpdateDateOperationCompleted);
            }
            this.InvokeAsync("GetACVUpdateDate", new object[0], this.GetACVUpdateDateOperationCompleted, userState);
        }
        
        private void OnGetACVUpdateDateOperationCompleted(object arg) {
            if ((this.GetACVUpdateDateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetACVUpdateDateCompleted(this, new GetACVUpdateDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vehicledata.example/webservices/VINHelper/GetACVData", RequestNamespace="http://www.vehicledata.example/webservices/VINHelper/", ResponseNamespace="http://www.vehicledata.example/webservices/VINHelper/", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public ACVResponse GetACVData(string AccountNumber, string VIN) {
            object[] results = this.Invoke("GetACVData", new object[] {
                        AccountNumber,
                        VIN});
            return ((ACVResponse)(results[0]));
        }
        
        /// <remarks/>
        public void GetACVDataAsync(string AccountNumber, string VIN) {
            this.GetACVDataAsync(AccountNumber, VIN, null);
        }
        
        /// <remarks/>
        public void GetACVDataAsync(string AccountNumber, string VIN, object userState) {
            if ((this.GetACVDataOperationCompleted == null)) {
                this.GetACVDataOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetACVDataOperationCompleted);
            }
            this.InvokeAsync("GetACVData", new object[] {
                        AccountNumber,
                        VIN}, this.GetACVDataOperationCompleted, userState);
        }
        
        private void OnGetACVDataOperationCompleted(object arg) {
            if ((this.GetACVDataCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetACVDataCompleted(this, new GetACVDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        public new void CancelAsync(object userState) {
            base.CancelAsync(userState);
        }
        
        private bool IsLocalFileSystemWebService(string url) {
            if (((url == null) 
                        || (url == string.Empty))) {
                return false;
            }
            System.Uri wsUri = new System.Uri(url);
            if (((wsUri.Port >= 1024) 
                        && (string.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) == 0))) {
                return true;
            }
            return false;
        }
    }
}
