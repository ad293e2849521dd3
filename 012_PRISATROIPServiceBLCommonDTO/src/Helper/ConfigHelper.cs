using System.Collections.Specialized;
using System.Configuration;

namespace PRISATRO.IP.Service.BL.Common.Helper
{
    /// <summary>
    /// Settings of the storage service, read from the appSettings of the program's
    /// configuration file (FileDownloadDirectory, FileUploadDirectory, ...).
    /// </summary>
    public static class ConfigHelper
    {
        /// <summary>
        /// The appSettings by key; a key that is not set gives null.
        /// </summary>
        public static NameValueCollection Settings
        {
            get { return ConfigurationManager.AppSettings; }
        }
    }
}
