/*
 * Logs exceptions and events to the database through stored procedures and writes debug text into
 * the current HTTP response. Each logging call makes a PRISATRODatabase with its parameterless
 * constructor, turns HandleExceptions on, runs one procedure and closes the connection in a
 * finally block.
 */
using System;
using System.Web;

using PRISATRO.Utilities.Database;

namespace PRISATRO.Utilities
{
	/// <summary>
	/// Misc Web Exception logging facilities.
	/// </summary>
	public class WebLogger
	{
		/// <summary>
		/// Stored by name through ToString, e.g. Page, in a 25-character parameter.
		/// </summary>
		public enum ExceptionHandledAt
		{
			Catch,
			Page,
			Application
		}

		public static void LogExceptionToDatabase(Exception exception, int userID, ExceptionHandledAt whereExceptionHandled)
		{
			WebLogger.LogExceptionToDatabase(exception, userID, whereExceptionHandled, "");
		}

		public static void LogExceptionToDatabase(Exception exception, int userID, ExceptionHandledAt whereExceptionHandled, string customData)
		{
			PRISATRODatabase db = new PRISATRODatabase();
			db.HandleExceptions = true;

			try
			{
				// The exception must have been thrown: TargetSite is null otherwise, and calling
				// ToString on it throws before the procedure runs.
				db.ExecStoredProcedure("stpInsertException",
					new ITCSQLParameter("@UserID", userID, System.Data.SqlDbType.Int),
					new ITCSQLParameter("@Message", exception.Message, System.Data.SqlDbType.VarChar, 255),
					new ITCSQLParameter("@ExceptionType", exception.GetType().Name, System.Data.SqlDbType.VarChar, 255),
					new ITCSQLParameter("@Source", exception.Source, System.Data.SqlDbType.VarChar, 255),
					new ITCSQLParameter("@StackTrace", exception.StackTrace, System.Data.SqlDbType.VarChar, 1024),
					new ITCSQLParameter("@TargetSite", exception.TargetSite.ToString(), System.Data.SqlDbType.VarChar, 255),
					new ITCSQLParameter("@CustomData", customData, System.Data.SqlDbType.VarChar, 255),
					new ITCSQLParameter("@WhereHandled", whereExceptionHandled.ToString(), System.Data.SqlDbType.VarChar, 25));
			}
			finally
			{
				db.CloseConnection();
			}
		}

		public static void LogEventToDatabase(int userID, string message, string customData)
		{
			PRISATRODatabase db = new PRISATRODatabase();
			db.HandleExceptions = true;

			try
			{
				db.ExecStoredProcedure("stpInsertEvent",
						new ITCSQLParameter("@UserID", userID, System.Data.SqlDbType.Int),
						new ITCSQLParameter("@Message", message, System.Data.SqlDbType.VarChar, 255),
						new ITCSQLParameter("@CustomData", customData, System.Data.SqlDbType.VarChar, 255));
			}
			finally
			{
				db.CloseConnection();
			}
		}

		/// <summary>
		/// Does nothing outside a request; the text is written raw into the response, not encoded.
		/// </summary>
		public static void WebDebugWrite(string text)
		{
			if(HttpContext.Current != null)
				HttpContext.Current.Response.Write(text);
		}
	}
}
