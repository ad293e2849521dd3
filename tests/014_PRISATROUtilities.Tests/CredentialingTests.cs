using System;
using System.IO;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Threading.Tasks;
using PRISATRO.Utilities;
using Xunit;

namespace PRISATRO.Utilities.Tests
{
	/// <summary>
	/// Sends the credential request to a local address instead of the fixed gateway.
	/// </summary>
	public class LocalCredentialing : ChoicePointCredentialing
	{
		public void GetCredentialFrom(string url, string userName, string password, string accountNumber, string productNumber)
		{
			ProcessResponse(CreateRequest(userName, password, accountNumber, productNumber, url).Post(), userName);
		}
	}

	public class CredentialingTests
	{
		[Fact]
		public async Task TheCredentialRequestPostsTheAccountFieldsAndReadsTheReply()
		{
			TcpListener probe = new TcpListener(IPAddress.Loopback, 0);
			probe.Start();
			string url = "http://127.0.0.1:" + ((IPEndPoint)probe.LocalEndpoint).Port + "/ValidateUser.aspx/";
			probe.Stop();

			using (HttpListener listener = new HttpListener())
			{
				listener.Prefixes.Add(url);
				listener.Start();
				Task<string> served = Task.Run(() =>
				{
					HttpListenerContext context = listener.GetContext();
					string form;
					using (StreamReader reader = new StreamReader(context.Request.InputStream))
						form = reader.ReadToEnd();
					byte[] reply = Encoding.UTF8.GetBytes("Credential=a1b2c3;Warning-Password expires soon;Error: 6-[Timeout]");
					context.Response.OutputStream.Write(reply, 0, reply.Length);
					context.Response.Close();
					return form;
				});

				LocalCredentialing credentialing = new LocalCredentialing();
				credentialing.GetCredentialFrom(url, "jo doe", "p&w", "12345", "77");

				Assert.Equal("UserName=jo+doe&Password=p%26w&AccountNum=12345&ProductNum=77", await served);
				Assert.Equal("a1b2c3", credentialing.Credential);
				Assert.Equal(new[] { "Password expires soon" }, credentialing.Warnings.ToArray());
				Assert.Equal(new[] { "Database error: Timeout" }, credentialing.Errors.ToArray());
			}
		}
	}
}
