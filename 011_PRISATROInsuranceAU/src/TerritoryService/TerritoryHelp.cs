// Client of the territory web service (web reference PRISATRO.Insurance.AU.TerritoryService) with the calls
// AUDataNormalizer makes. Each returns a comma-separated list of names for a state, ZIP code and county.
namespace PRISATRO.Insurance.AU.TerritoryService {
    using System.Web.Services;
    using System.Web.Services.Protocols;

    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Web.Services.WebServiceBindingAttribute(Name="TerritoryHelpSoap", Namespace="http://www.vehicledata.example/webservices/TerritoryHelp/")]
    public partial class TerritoryHelp : System.Web.Services.Protocols.SoapHttpClientProtocol {

        private const string Ns = "http://www.vehicledata.example/webservices/TerritoryHelp/";

        public TerritoryHelp() {
            this.Url = global::PRISATRO.Insurance.AU.Properties.Settings.Default.PRISATRO_Insurance_AU_TerritoryService_TerritoryHelp;
        }

        [SoapDocumentMethodAttribute(Ns + "GetCounties", RequestNamespace=Ns, ResponseNamespace=Ns, Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=SoapParameterStyle.Wrapped)]
        public string GetCounties(string AccountNumber, string State, string Zip) {
            object[] results = this.Invoke("GetCounties", new object[] { AccountNumber, State, Zip });
            return ((string)(results[0]));
        }

        [SoapDocumentMethodAttribute(Ns + "GetCities", RequestNamespace=Ns, ResponseNamespace=Ns, Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=SoapParameterStyle.Wrapped)]
        public string GetCities(string AccountNumber, string State, string Zip, string County) {
            object[] results = this.Invoke("GetCities", new object[] { AccountNumber, State, Zip, County });
            return ((string)(results[0]));
        }

        [SoapDocumentMethodAttribute(Ns + "GetRegions", RequestNamespace=Ns, ResponseNamespace=Ns, Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=SoapParameterStyle.Wrapped)]
        public string GetRegions(string AccountNumber, string State, string Zip, string County) {
            object[] results = this.Invoke("GetRegions", new object[] { AccountNumber, State, Zip, County });
            return ((string)(results[0]));
        }

        [SoapDocumentMethodAttribute(Ns + "GetILRegions", RequestNamespace=Ns, ResponseNamespace=Ns, Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=SoapParameterStyle.Wrapped)]
        public string GetILRegions(string AccountNumber, string State, string Zip, string County, string City) {
            object[] results = this.Invoke("GetILRegions", new object[] { AccountNumber, State, Zip, County, City });
            return ((string)(results[0]));
        }
    }
}
