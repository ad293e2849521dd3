using System;
using System.IO;
using System.IO.Compression;
using System.Net;
using System.Net.Http;
using System.Net.Sockets;
using System.Text;
using System.Threading.Tasks;
using PRISATRO.IP.Service.Common;
using PRISATRO.IP.Service.Common.Helper;
using PRISATRO.IP.Service.Common.Helpers;
using Xunit;

namespace PRISATRO.IP.Service.Common.Tests
{
	/// <summary>
	/// The document service is played by an HttpListener on 127.0.0.1 that answers one request.
	/// </summary>
	public class StorageOperationsTests
	{
		private static string FreeUrl()
		{
			TcpListener probe = new TcpListener(IPAddress.Loopback, 0);
			probe.Start();
			int port = ((IPEndPoint)probe.LocalEndpoint).Port;
			probe.Stop();
			return "http://127.0.0.1:" + port + "/";
		}

		/// <summary>
		/// Serves one request with the given body; returns the request's url, Authorization header and body.
		/// </summary>
		private static Task<Tuple<string, string, string>> ServeOnce(HttpListener listener, byte[] responseBody)
		{
			return Task.Run(() =>
			{
				HttpListenerContext context = listener.GetContext();
				string requestBody;
				using (StreamReader reader = new StreamReader(context.Request.InputStream, Encoding.UTF8))
					requestBody = reader.ReadToEnd();
				context.Response.StatusCode = 200;
				context.Response.OutputStream.Write(responseBody, 0, responseBody.Length);
				context.Response.Close();
				return Tuple.Create(context.Request.RawUrl, context.Request.Headers["Authorization"], requestBody);
			});
		}

		[Fact]
		public async Task GetFileInflatesTheStoredDeflateData()
		{
			byte[] original = Encoding.UTF8.GetBytes(new string('x', 2000) + " policy scan");
			byte[] stored;
			using (MemoryStream ms = new MemoryStream())
			{
				using (DeflateStream deflate = new DeflateStream(ms, CompressionMode.Compress, true))
					deflate.Write(original, 0, original.Length);
				stored = ms.ToArray();
			}

			string url = FreeUrl();
			using (HttpListener listener = new HttpListener())
			{
				listener.Prefixes.Add(url);
				listener.Start();
				Task<Tuple<string, string, string>> served = ServeOnce(listener, stored);

				MemoryStream file = StorageOperations.GetFile(new StorageFileModel { FileId = 17 }, "dG9rZW4=", url);

				Tuple<string, string, string> request = await served;
				Assert.Equal(original, file.ToArray());
				Assert.Equal("/api/FileStorage/StorageFile?fileId=17", request.Item1);
				Assert.Equal("Basic dG9rZW4=", request.Item2);
			}
		}

		[Fact]
		public async Task PostFileSendsTheModelAndTheBytesUnderADatedFileName()
		{
			string url = FreeUrl();
			using (HttpListener listener = new HttpListener())
			{
				listener.Prefixes.Add(url);
				listener.Start();
				Task<Tuple<string, string, string>> served = ServeOnce(listener, new byte[0]);

				StorageOperations.Client = new HttpClient();
				StorageOperations.Url = url;
				StorageOperations.FuncSerializeToJson = m => "{\"Description\":\"" + m.Description + "\",\"OwnerId\":" + m.OwnerId + "}";
				HttpResponseMessage response = StorageOperations.PostFile(Encoding.UTF8.GetBytes("PDFDATA"), "Dec page", "Scan.PDF", "dG9rZW4=", 12, ObjectType.Form, OwnerType.Policy);

				Tuple<string, string, string> request = await served;
				Assert.Equal(HttpStatusCode.OK, response.StatusCode);
				Assert.Equal("/api/FileStorage/PostStorageFile", request.Item1);
				string body = request.Item3;
				Assert.Contains("{\"Description\":\"Dec page\",\"OwnerId\":12}", body);
				Assert.Contains("PDFDATA", body);
				Assert.Contains(DateTime.Now.ToString("yyyy/MM/"), body);
				Assert.Contains(".pdf", body);
			}
		}

		[Fact]
		public void DateRangeAcceptsOnlyBirthDatesBetweenTheAgeLimits()
		{
			DateRangeAttribute range = new DateRangeAttribute();
			Assert.True(range.IsValid(DateTime.Now.AddYears(-30).ToString()));
			Assert.False(range.IsValid(DateTime.Now.AddYears(-10).ToString()));
			Assert.False(range.IsValid(DateTime.Now.AddYears(-70).ToString()));
		}
	}
}
