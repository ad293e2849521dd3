namespace PRISATRO.Utilities
{
	/// <summary>
	/// Class that encapsulates all the ability to generate a mailto URL from parts.
	/// Used to launch an email window with prepopulated information from the page.
	/// Note that an InvalidEmailPartException may be thrown by GenerateLink().
	/// </summary>
	public class HtmlEmailLinkGenerator 
	{
		/// <summary>
		/// A percent-encoded line feed, for use inside Body because the link text is not encoded
		/// elsewhere.
		/// </summary>
		public const string NewLine = "%0A";

		private string m_toAddresses = "";
		private string m_cCAddresses = "";
		private string m_subject	 = "";
		private string m_body		 = "";

		public string ToAddresses
		{
			get{ return m_toAddresses; }
			// remove quotes first!
			set{ m_toAddresses = FixEmailString(value); }
		}

		public string CCAddresses
		{
			get{ return m_cCAddresses;}
			// remove quotes first!
			set{ m_cCAddresses = FixEmailString(value);}
		}

		public string Subject
		{
			get{ return m_subject; }
			// Every setter strips characters the same way, so a null value throws a
			// NullReferenceException here.
			set{ m_subject = FixEmailString(value); }
		}

		public string Body
		{
			get{ return m_body; }
			set{ m_body = FixEmailString(value); }
		}

		/// <summary>
		/// Constructor
		/// </summary>
		/// <param name="toAddresses">One or more email address</param>
		/// <param name="ccAddresses">One or more email address</param>
		/// <param name="subject">Subject line for the email</param>
		/// <param name="body">Body of the email</param>
		public HtmlEmailLinkGenerator( string toAddresses, string ccAddresses, string subject, string body )
		{
			//Assign values from constructor parameters
			ToAddresses = toAddresses;
			CCAddresses = ccAddresses;
			Subject = subject;
			Body = body;
		}

		/// <summary>
		/// Get the mailto link.
		/// </summary>
		/// <returns></returns>
		public string GenerateLink()
		{
			// To, Subject and Body are required; CC is optional and left out when blank.
			if( string.IsNullOrEmpty( ToAddresses.Trim() ) )
				throw new InvalidEmailPartException( "'To' address must be provided in email links." );

			if( string.IsNullOrEmpty( Subject.Trim() ) )
				throw new InvalidEmailPartException( "Subject must be provided in email links." );

			if( string.IsNullOrEmpty( Body.Trim() ) )
				throw new InvalidEmailPartException( "Body must be provided in email links." );

			// Build the final string
			string mailto = "mailto:";
			mailto += ToAddresses;
			// The parts are joined without URL encoding, so spaces and other characters pass
			// through as they are.
			mailto += "?subject=" + Subject;
			if( !string.IsNullOrEmpty( CCAddresses.Trim() ) )
				mailto += "&cc=" + CCAddresses;
			mailto += "&body=" + Body;
			return mailto;
		}

		/// <summary>
		/// Remove characters that shouldn't be in there.
		/// </summary>
		/// <param name="stringToFix"></param>
		protected static string FixEmailString( string stringToFix )
		{
			// Removes & and # because they would end the query value or start a fragment, +
			// because it may be read as a space, and quotes because they would break the
			// surrounding attribute.
			return stringToFix.Replace( @"'", "" ).Replace( @"""", "" ).Replace( "&", "" ).Replace( "+", "" ).Replace( "#", "" );
		}
	}
}
