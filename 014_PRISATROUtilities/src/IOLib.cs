using System;
using System.IO;
using System.Text;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Security;

namespace PRISATRO.Utilities
{
	/// <summary>
	/// Summary description for IOLib.
	/// </summary>
	[SuppressUnmanagedCodeSecurity()]
	public sealed class IOLib
	{
		#region APIImports

		[DllImport("kernel32.dll", CharSet=CharSet.Unicode)]  
		static extern int GetLongPathName([MarshalAs(UnmanagedType.LPWStr)]string path, [MarshalAs(UnmanagedType.LPWStr)]StringBuilder longPath, int longPathLength);

		[DllImport("kernel32.dll", CharSet=CharSet.Unicode)]  
		static extern int GetShortPathName([MarshalAs(UnmanagedType.LPWStr)]string path, [MarshalAs(UnmanagedType.LPWStr)]StringBuilder shortPath, int shortPathLength);
		#endregion
		
		//Hide constructor
		private IOLib()
		{
		}
	
		#region Static Functions

		/// <summary>
		/// The buffer holds 255 characters; a longer result leaves the builder empty, so the method
		/// returns an empty string rather than throwing.
		/// </summary>
		public static string ShortPathToLongPath(string shortPath)
		{
			StringBuilder sb = new StringBuilder(255); 
			GetLongPathName(shortPath, sb, sb.Capacity); 
			return sb.ToString(); 
		}

		/// <summary>
		/// Same 255 character limit as ShortPathToLongPath; a failed call also comes back as an
		/// empty string.
		/// </summary>
		public static string LongPathToShortPath(string longPath)
		{
			StringBuilder sb = new StringBuilder(255); 
			GetShortPathName(longPath, sb, sb.Capacity);
			return sb.ToString(); 
		}

		/// <summary>
		/// Reads the given text resource file and returns the data as a string.
		/// </summary>
		/// <param name="resourceName"></param>
		/// <returns></returns>
		public static string ReadResourceFile( string resourceName )
		{
			// GetCallingAssembly must be read here, in the public overload, so that it names the
			// caller's assembly rather than this library.
			return ReadResourceFile( resourceName, Assembly.GetCallingAssembly().FullName );
		}

		/// <summary>
		/// Reads the given text resource file and returns the data as a string.
		/// </summary>
		/// <param name="resourceName"></param>
		/// <returns></returns>
		public static string ReadResourceFile( string resourceName, string assemblyName )
		{
			//Check parameters
			if( resourceName == null )
				throw new ArgumentNullException( "resourceName", "resourceName cannot be null." );
			if( resourceName.Trim().Length == 0 )
				throw new ArgumentException( "resourceName cannot be empty.", "resourceName" );
			// assemblyName must be a full or loadable display name, since it is passed to
			// AppDomain.Load.
			if( assemblyName == null || assemblyName == string.Empty )
				throw new ArgumentException( "assemblyName cannot be null or empty.", "assemblyName" );

			//Get a reference to the assembly
			Assembly assm = AppDomain.CurrentDomain.Load( assemblyName );
			// Resource names are case sensitive and usually carry the default namespace as a
			// prefix, for example "MyApp.Templates.mail.txt".
			Stream stream = assm.GetManifestResourceStream( resourceName );
			if( stream == null )
				throw new ApplicationException( "Resource not found." );

			//Read from the stream
			StreamReader sr = new StreamReader( stream );
			try
			{
				return sr.ReadToEnd();
			}
			finally
			{
				// The reader is closed before the stream; closing the reader also closes the
				// underlying stream, so the second Close has nothing left to do.
				sr.Close();
				stream.Close();
			}
		}

		public static byte[] ReadResourceFileAsBytes( string resourceName )
		{
			// Reads the calling assembly here, for the same reason as ReadResourceFile.
			return ReadResourceFileAsBytes( resourceName, Assembly.GetCallingAssembly().FullName );
		}

		public static byte[] ReadResourceFileAsBytes( string resourceName, string assemblyName )
		{
			//Check parameters
			if( resourceName == null )
				throw new ArgumentNullException( "resourceName", "resourceName cannot be null." );
			if( resourceName.Trim().Length == 0 )
				throw new ArgumentException( "resourceName cannot be empty.", "resourceName" );
			if( assemblyName == null || assemblyName == string.Empty )
				throw new ArgumentException( "assemblyName cannot be null or empty.", "assemblyName" );

			//Get a reference to the assembly
			Assembly assm = AppDomain.CurrentDomain.Load( assemblyName );
			Stream stream = assm.GetManifestResourceStream( resourceName );
			if( stream == null )
				throw new ApplicationException( "Resource not found." );

			//Read from the stream
			try
			{
				// Create a new byte array
				byte[] imageBytes = new byte[stream.Length];
				
				// Load the contents of the stream into the destination byte[].
				stream.Read( imageBytes, 0, (Int32)stream.Length );

				// A single Read call is relied on to fill the whole array; this holds for resource
				// streams of known length.
				return imageBytes;
			}
			finally
			{
				stream.Close();
			}
		}

		/// <summary>
		/// Handy for finding the exact resource name when a lookup throws "Resource not found."
		/// </summary>
		public static string[] GetResourceNames( string assemblyName )
		{
			//Get a reference to the assembly
			Assembly assm = AppDomain.CurrentDomain.Load( assemblyName );

			// Get all the resource names
			string[] resourceNames = assm.GetManifestResourceNames();
			
			return resourceNames;
		}

		/// <summary>
		/// Creates an empty file with the first free eight-digit name, for example 00000000.txt and
		/// then 00000001.txt, and returns its full path. The extension must include its dot.
		/// </summary>
		public static string CreateUniqueFile( string path, string extension )
		{
			//Check input
			if( path == null || path == string.Empty )
				throw new ArgumentException( "parameter path cannot be null or empty", "path" );
			if( extension == null || extension == string.Empty )
				throw new ArgumentException( "parameter extension cannot be null or empty", "extension" );

			FileStream fileStream = null;
			string fileName = string.Empty;
			int fileId = 0;
			// Stops after 100,000,000 tries; if every name is taken, fileStream is still null when
			// the loop ends.
			while( ( fileStream == null ) && ( fileId <= 99999999 ) )
			{
				string paddedId = fileId.ToString().PadLeft( 8, '0' );
				fileName = Path.Combine( path, paddedId + extension );
				try
				{
					// CreateNew fails when the file exists, so even if two callers race for a
					// name, only one of them can claim it.
					fileStream = new FileStream( fileName, FileMode.CreateNew );
				}
				catch( IOException )
				{
					//Check to see if this was thrown because the file already exists
					//If it was not then throw as this exception was unexpected
					if( !File.Exists( fileName ) )
						throw;
				}
				// Also runs after a successful create, but the loop test ends the loop, so
				// fileName keeps the name that was created.
				fileId++;
			}
			// Only closed here; the caller reopens the file by the returned name.
			fileStream.Close();

			return fileName;
		}

		public static string AddLeadingDotToFileExtension( string extension )
		{
			// Make sure the extension has a leading "."
			string extensionLeadingDot = extension;
			// Null and empty are returned as they are, for example "txt" becomes ".txt" and ""
			// stays "".
			if( !string.IsNullOrEmpty( extensionLeadingDot ) )
			{
				if( !extensionLeadingDot.StartsWith( ".", StringComparison.OrdinalIgnoreCase ) )
					extensionLeadingDot = "." + extensionLeadingDot;
			}
			return extensionLeadingDot;
		}
		#endregion

		#region Properties

		/// <summary>
		/// The directory that contains the application files, including trailing directory delimiter.
		/// </summary>
		public static string ApplicationDirectory
		{
			get 
			{ 
				// Location is this library's own file, so in a web app with shadow copying this
				// can point to a temporary folder.
				string appDir = Path.GetDirectoryName( Assembly.GetExecutingAssembly().Location );
				if( !appDir.EndsWith( Path.DirectorySeparatorChar.ToString() ) )
					appDir = appDir + Path.DirectorySeparatorChar;
				return appDir;
			}
		}

		public static string GetUserDirectory(string appName)
		{
			// Creates the folder on first use, so callers can write into it at once; the trailing
			// separator is always added.
			string directoryName = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), appName);
			if( !directoryName.EndsWith( Path.DirectorySeparatorChar.ToString() ) )
				directoryName = directoryName + Path.DirectorySeparatorChar;
			
			if( !Directory.Exists( directoryName ) )
				Directory.CreateDirectory( directoryName );

			return directoryName;
		}
		#endregion
	}
}
