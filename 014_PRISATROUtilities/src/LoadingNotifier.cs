/*
 * Streams a loading-progress display into an ASP.NET response while the page request is still
 * running. FullInitNotify or InitNotify first emits script that includes loadingNotifier.js and
 * calls initLoader. Later Notify calls emit setProgress calls. Each method flushes the response,
 * so the browser receives the markup right away rather than at the end of the request.
 */
using System;
using System.Web;
using System.Web.UI;

namespace PRISATRO.Utilities
{
	/// <summary>
	/// Sets up a notifier for html loading.
	/// Various methods can be called throughout a asp page request
	/// </summary>
	public sealed class LoadingNotifier
	{
		// Hide constructor
		private LoadingNotifier()
		{
		}

		/// <summary>
		/// Writes a complete minimal html document around the loader script. A blank title becomes
		/// "Progress"; title must not be null, since it is trimmed.
		/// </summary>
		public static void FullInitNotify( string splashText, string title )
		{
			// Write the html headers
			HtmlTextWriter textWriter = new HtmlTextWriter( System.Web.HttpContext.Current.Response.Output );
			textWriter.WriteFullBeginTag( "html" );
			textWriter.WriteFullBeginTag( "head" );
			textWriter.WriteFullBeginTag( "title" );
			if( !string.IsNullOrEmpty( title.Trim() ) )
				textWriter.Write( title );
			else
				textWriter.Write( "Progress" );
			textWriter.WriteEndTag( "title" );
			textWriter.Write( @"<link href='Progress.css' type='text/css' rel='stylesheet'>" );
			textWriter.WriteEndTag( "head" );
			textWriter.WriteFullBeginTag( "body" );

			HttpContext.Current.Response.Write(String.Format(@"<script type='text/javascript' src='scripts/loadingNotifier.js'></script>
            <script language='javascript' type='text/javascript'>
            initLoader('{0}');
            </script>", splashText));

			// Output the ending tags
			textWriter.WriteEndTag( "body" );
            textWriter.WriteEndTag("html");
			HttpContext.Current.Response.Flush();
		}

		/// <summary>
		/// Writes only the loader script, without any surrounding html document.
		/// </summary>
		public static void InitNotify( string splashText )
		{
			HttpContext.Current.Response.Write(String.Format(@"<script type='text/javascript' src='scripts/loadingNotifier.js'></script>
			<script language='javascript' type='text/javascript'>
			initLoader('{0}');
			</script>",splashText));

			HttpContext.Current.Response.Flush();
		}

		/// <summary>
		/// Each call appends another script block, so initLoader's script must already be on the
		/// page for setProgress to exist.
		/// </summary>
		public static void Notify( double percent, string message )
		{
			HttpContext.Current.Response.Write(String.Format(@"<script language='javascript' type='text/javascript'>setProgress({0},'{1}'); </script>",percent,message));
			HttpContext.Current.Response.Flush();			
		}
	}
}
