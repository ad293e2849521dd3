// The project settings of PRISATROInsuranceAU: the addresses of the VIN and territory web services. Both point at this
// machine by default; an application's config file (section PRISATRO.Insurance.AU.Properties.Settings) can change them.
namespace PRISATRO.Insurance.AU.Properties {

    internal sealed partial class Settings : global::System.Configuration.ApplicationSettingsBase {

        private static Settings defaultInstance = ((Settings)(global::System.Configuration.ApplicationSettingsBase.Synchronized(new Settings())));

        public static Settings Default {
            get {
                return defaultInstance;
            }
        }

        [global::System.Configuration.ApplicationScopedSettingAttribute()]
        [global::System.Configuration.SpecialSettingAttribute(global::System.Configuration.SpecialSetting.WebServiceUrl)]
        [global::System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1/webservices/VINHelper.asmx")]
        public string PRISATRO_Insurance_AU_VinService_VINHelper {
            get {
                return ((string)(this["PRISATRO_Insurance_AU_VinService_VINHelper"]));
            }
        }

        [global::System.Configuration.ApplicationScopedSettingAttribute()]
        [global::System.Configuration.SpecialSettingAttribute(global::System.Configuration.SpecialSetting.WebServiceUrl)]
        [global::System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1/webservices/TerritoryHelp.asmx")]
        public string PRISATRO_Insurance_AU_TerritoryService_TerritoryHelp {
            get {
                return ((string)(this["PRISATRO_Insurance_AU_TerritoryService_TerritoryHelp"]));
            }
        }
    }
}
