/*
 * Saves and loads desktop application settings as XML. LoadFromFile deserializes a subclass from a
 * file, or returns a default instance when the file is absent. SaveToFile writes this instance
 * back out. Loaded records which of the two load paths produced the object.
 */
using System;
using System.IO;
using System.Xml.Serialization;

namespace PRISATRO.Utilities
{
	/// <summary>
	/// Summary description for DesktopAppSettings.
	/// </summary>
	[Serializable()]
	public class DesktopAppSettings
	{
		#region Member Variables

		private ScreenState m_mainFormState = new ScreenState();

		// Don't serialize this variable!
		private bool m_loaded = false;
		
		#endregion

		public DesktopAppSettings()
		{
		}

		public ScreenState MainFormState
		{
			get { return this.m_mainFormState; }
			set { this.m_mainFormState = value; }
		}

		/// <summary>
		/// XmlIgnore keeps the flag out of the saved XML, so it only describes how the current
		/// instance was obtained.
		/// </summary>
		[XmlIgnore()]
		public bool Loaded
		{
			get { return this.m_loaded; }
			set { this.m_loaded = value; }
		}

		public static TSettingsType LoadFromFile<TSettingsType>( string filename) where TSettingsType : DesktopAppSettings, new()
		{
			// A missing file is not an error: the caller gets a new TSettingsType whose Loaded
			// flag is still false.
			if( File.Exists( filename) )
			{
				 string settingsXML = File.ReadAllText(filename);
				 TSettingsType settings =  Serializer.DeserializeFromXMLString<TSettingsType>(settingsXML);
				 settings.Loaded = true;
				 return settings;
			}
			else
			{
				return new TSettingsType();
			}

		}

		public void SaveToFile( string filename )
		{
			string settingsXML = Serializer.SerializeToXMLString(this);
			using (StreamWriter writer = new StreamWriter( filename ))
			{
				writer.Write(settingsXML);
			}
		}
	}
}
