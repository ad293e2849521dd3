using System;
using System.Collections.Specialized;
using System.IO;
using System.Net;
using System.Text;
using System.Web;

namespace PRISATRO.Utilities
{
	/// <summary>
	/// Sends form fields to a web address and returns the reply as text. The fields are URL-encoded
	/// and sent as the body of a POST, or as the query string of a GET.
	/// </summary>
	public class PostSubmitter
	{
		private string				m_url;
		private NameValueCollection	m_postItems = new NameValueCollection();
		private PostType			m_type = PostType.Post;

		public PostSubmitter( string url )
		{
			m_url = url;
		}

		#region Public Properties

		/// <summary>
		/// Form fields to send, by name.
		/// </summary>
		public NameValueCollection PostItems
		{
			get { return m_postItems; }
		}

		/// <summary>
		/// POST (the default) or GET (PostType of this library).
		/// </summary>
		public PostType Type
		{
			get { return m_type; }
			set { m_type = value; }
		}

		#endregion

		/// <summary>
		/// Sends the fields and returns the reply body. Errors of the connection or the server
		/// are thrown to the caller.
		/// </summary>
		public string Post()
		{
			string fields = EncodeItems();
			HttpWebRequest request;
			if (m_type == PostType.Get)
			{
				string url = m_url;
				if (fields.Length > 0)
					url += (url.IndexOf('?') >= 0 ? "&" : "?") + fields;
				request = (HttpWebRequest)WebRequest.Create(url);
				request.Method = "GET";
			}
			else
			{
				request = (HttpWebRequest)WebRequest.Create(m_url);
				request.Method = "POST";
				request.ContentType = "application/x-www-form-urlencoded";
				byte[] body = Encoding.UTF8.GetBytes(fields);
				request.ContentLength = body.Length;
				using (Stream requestStream = request.GetRequestStream())
				{
					requestStream.Write(body, 0, body.Length);
				}
			}

			using (HttpWebResponse response = (HttpWebResponse)request.GetResponse())
			using (StreamReader reader = new StreamReader(response.GetResponseStream()))
			{
				return reader.ReadToEnd();
			}
		}

		private string EncodeItems()
		{
			StringBuilder fields = new StringBuilder();
			foreach (string key in m_postItems.AllKeys)
			{
				if (fields.Length > 0)
					fields.Append('&');
				fields.Append(HttpUtility.UrlEncode(key));
				fields.Append('=');
				fields.Append(HttpUtility.UrlEncode(m_postItems[key]));
			}
			return fields.ToString();
		}
	}
}
