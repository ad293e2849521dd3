/*
 * Checks whether a newer release of an installed application is available. CheckForUpdate reads a
 * settings URL and the installed version from the local machine registry. It then downloads a text
 * file from that URL and compares the file's version line with the installed version by major,
 * minor and build number. The private methods share state through fields, so GetRegistryValues
 * must run before the other two, which read iniUrl and currentVersion.
 */
using System;
using Microsoft.Win32;
using System.Windows.Forms;
using System.IO;
using System.Net;
using PRISATRO.Utilities;

namespace PRISATRO.Utilities
{
	/// <summary>
	/// Summary description for UpdateChecker.
	/// </summary>
	public class UpdateChecker
	{
		#region consts
		/// <summary>
		/// Registry paths under which the application's subkey is looked up. The second is the
		/// 32-bit registry view on 64-bit Windows.
		/// </summary>
		const string REGKEY_32 = @"SOFTWARE\Wise Solutions\WiseUpdate\Apps\";
		const string REGKEY_64 = @"SOFTWARE\Wow6432Node\Wise Solutions\WiseUpdate\Apps\";
		#endregion Consts

		#region Private Member Variables
		private string m_applicationName = "";
		private string iniUrl = "";
		private string currentVersion = "";
		private string webResult = "";
		#endregion 	Private Member Variables

		#region Public Properties
		public string ApplicationName 
		{
			get { return m_applicationName; } 
			set {m_applicationName = value;} 
		}
		
		/// <summary>
		/// HostURL and AppVersion stay empty until CheckForUpdate has run.
		/// </summary>
		public string HostURL
		{
			get { return iniUrl; }
		}

		public string AppVersion
		{
			get { return currentVersion; }
		}
		#endregion Public Properties

		#region Constructor(s)
		public UpdateChecker(string applicationName)
		{
			this.m_applicationName = applicationName;
		}
		#endregion Constructor(s)

		#region Private Methods
		private void GetRegistryValues()
		{
			//Get the key's for the assemblies version (Is it 32bit or 64bit?)
 		    RegistryKey updateUrlKey = Registry.LocalMachine.OpenSubKey(REGKEY_32 + this.m_applicationName, false);

			if (updateUrlKey == null)
				updateUrlKey = Registry.LocalMachine.OpenSubKey(REGKEY_64 + this.m_applicationName, false); //Assume 64bit version

 			//Get the URL of the file to read 
			this.iniUrl = "http://" + updateUrlKey.GetValue("SettingsURL").ToString(); 

			this.currentVersion = updateUrlKey.GetValue("Version").ToString();	
			updateUrlKey.Close();
		}

		private string GetIniFromWeb()
		{
			HttpWebRequest rqst = (HttpWebRequest) WebRequest.Create(iniUrl);
			// Timeout is in milliseconds, so the request gives up after 30 seconds.
			rqst.Timeout = 30000;
			rqst.Method = "GET";

			string res = "";

			HttpWebResponse resp =  (HttpWebResponse) rqst.GetResponse();
			using (StreamReader reader = new StreamReader( resp.GetResponseStream() ))
			{
				res = reader.ReadToEnd();
				reader.Close();
			}
		
			return res;
	
		}

		/// <summary>
		/// Lines are split on CRLF only. The first line starting with "version" that contains "="
		/// and carries a higher version returns true; otherwise scanning continues. Example:
		/// installed 2.3.9 against web 2.4.0 returns true at the minor test, while 2.3.9 against
		/// 2.3.9 falls through to false.
		/// </summary>
		private bool CompareCurrentToWeb(string webResult)
		{
			//get array from text
			string[] lines = webResult.Split(new string[]{"\r\n"} ,StringSplitOptions.RemoveEmptyEntries);
		
			foreach(string line in lines)
			{
				//get the line with the version of the app
				if (line.StartsWith("version",StringComparison.OrdinalIgnoreCase))
				{
					string val = "";
					string[] parts = line.Split('=');

					if (parts.Length > 1)
					{
						val = parts[1].Trim();
	
						//Break the versions into separate pieces
						string[] appver = currentVersion.Split( '.' );
						string[] webver = val.Split( '.' );

						// Parts missing from either version string stay 0, so a version of "3"
						// compares as 3.0.0.
						int apVerMajor = 0, apVerMinor = 0, apVerBuild = 0, webVerMajor = 0, 
							webVerMinor = 0, webVerBuild = 0;

						//parse the app version
						if (appver.Length > 0)
							apVerMajor = PRISATROConvert.ToInt32(appver[0], 0);

						if (appver.Length > 1)
							apVerMinor = PRISATROConvert.ToInt32(appver[1], 0);

						if (appver.Length > 2)
							apVerBuild = PRISATROConvert.ToInt32(appver[2], 0);
	
						//parse the web version
						if (webver.Length > 0)
							webVerMajor = PRISATROConvert.ToInt32(webver[0], 0);

						if (webver.Length > 1)
							webVerMinor = PRISATROConvert.ToInt32(webver[1], 0);

						if (webver.Length > 2)
							webVerBuild = PRISATROConvert.ToInt32(webver[2], 0);

						//Test Major Version
						if (webVerMajor > apVerMajor)
						{
							return true;
						}
						else if( webVerMajor == apVerMajor && webVerMinor > apVerMinor )
						{
							return true;
						}
						else if (webVerMajor == apVerMajor && webVerMinor == apVerMinor && webVerBuild > apVerBuild)
						{
							 return true;
						}
					}
				}

			}
			return false; //We're done return false. No updates needed
		}
		#endregion Private Methods
		
		#region Public Methods
		/// <summary>
		/// Each call reads the registry and downloads the file again; nothing is cached between
		/// calls.
		/// </summary>
		public bool CheckForUpdate()
		{
			GetRegistryValues();
			webResult = GetIniFromWeb();
			return CompareCurrentToWeb(webResult);
		}
		#endregion Public Methods
	}
}
