/*
 * Uploads, lists and downloads stored files against a file storage web API over HTTP, blocking the
 * calling thread on every request. Both PostFile overloads serialize a StorageFileModel with the
 * FuncSerializeToJson delegate into a multipart form with the raw bytes, then post it through the
 * shared static Client to Url, so Client, Url and the delegate must be set before either is
 * called. GetPolicyFiles also uses the shared Client but takes its base url as an argument.
 * GetFile and GetMd5 build their own HttpClient per call. GetFile buffers the whole body through
 * ReadAllBytes and inflates it as deflate data.
 */
using System.IO;
using System.Net.Http;
using System.Net.Http.Headers;
using Ionic.Zlib;

namespace PRISATRO.IP.Service.Common.Helper
{
    using System;
    using System.Collections.Generic;

    public class StorageOperations
    {
        /// <summary>
        /// To serializaiton of functions
        /// </summary>
        public static Func<StorageFileModel, string> FuncSerializeToJson { get; set; }

        /// <summary>
        /// Shared by PostFile and GetPolicyFiles. Each call rewrites its default Accept and
        /// Authorization headers, so the token of the latest call applies to every later request
        /// made through this client.
        /// </summary>
        public static HttpClient Client { get; set; }

        /// <summary>
        /// The URL value
        /// </summary>
        public static string Url { get; set; }

        /// <summary>
        /// Posts the file to document service using the event parameters
        /// values where required.
        /// </summary>
        /// <param name="fileBytes">file bytes array to save</param>
        /// <param name="description">the description of the file</param>
        /// <param name="fileName">the name of the file</param>
        /// <param name="token">the unique token key</param>
        /// <param name="policyId">the policy id of the uploaded file if for general folder onleave it for "0"</param>
        /// <param name="type">the type of file e.g image, email etc</param>
        /// <param name="ownerType">the owner of the document. For branding stuff its company</param>
        public static HttpResponseMessage PostFile(byte[] fileBytes, string description, string fileName, string token, short policyId, ObjectType type = ObjectType.Image, OwnerType ownerType = OwnerType.Company)
        {
            // The token is placed as-is after the Basic scheme; no encoding is done here.
            Client.DefaultRequestHeaders.Accept.Clear();
            Client.DefaultRequestHeaders.Authorization = new AuthenticationHeaderValue("Basic", token);

            // Enums are cast to int, so the JSON carries numbers: ObjectType.Image and
            // Miscellaneous both send 3, and the default OwnerType.Company sends 2. Both
            // timestamps come from separate reads of the local clock, and ObjectName is always the
            // fixed text NotUsed.
            StorageFileModel storageFileModel = new StorageFileModel
            {
                Description = description,
                Filename = fileName,
                OwnerId = policyId,
                ObjectType = (int)type,
                OwnerType = (int)ownerType,
                DateCreated = DateTime.Now,
                DateModified = DateTime.Now,
                ObjectName = "NotUsed"
            };
            
            // A single form field named StorageFileModel carries the JSON text. The loop below
            // adds each pair in this array as a string field, so further pairs placed here would
            // be sent the same way.
            KeyValuePair<string, string>[] parameters = new[]
            {
                new KeyValuePair<string, string>(
                "StorageFileModel", FuncSerializeToJson(storageFileModel)),
            };

            using (var formData = new MultipartFormDataContent())
            {
                foreach (var parameter in parameters)
                {
                    formData.Add(new StringContent(parameter.Value), parameter.Key);
                }

                // The file part has no form field name. Its Content-Disposition filename is a
                // newly generated path, so only the extension of fileName is carried into it.
                var byteArrayContent = new ByteArrayContent(fileBytes);
                byteArrayContent.Headers.ContentDisposition =
                    new ContentDispositionHeaderValue("attachment")
                    {
                        FileName = GetNewFileNameWithRelativePath(fileName)
                    };

                formData.Add(byteArrayContent);
  
                var url = StorageOperations.Url + "api/FileStorage/PostStorageFile";
                // Result blocks until the response arrives. A non-success status does not throw;
                // the response is returned for the caller to inspect. A failure inside PostAsync
                // surfaces as an AggregateException.
                HttpResponseMessage response = Client.PostAsync(url, formData).Result;         
                
                storageFileModel.Uploadcompleted = false;

                if (response.StatusCode == System.Net.HttpStatusCode.OK)
                {
                    storageFileModel.Uploadcompleted = true;
                }

                return response;
            }
        }

        /// <summary>
        /// Posts the file to document service using the event parameters
        /// values where required.
        /// </summary>
        /// <param name="fileBytes">file bytes array to save</param>
        /// <param name="model">the description of the file</param>
        /// <param name="token">the unique token key</param>
        public static HttpResponseMessage PostFile(byte[] fileBytes, StorageFileModel model, string token)
        {
            // Follows the same steps as the other overload, but the caller's model is serialized
            // as given and its Filename supplies the extension of the generated part name.
            Client.DefaultRequestHeaders.Accept.Clear();
            Client.DefaultRequestHeaders.Authorization = new AuthenticationHeaderValue("Basic", token);
            
            KeyValuePair<string, string>[] parameters = new[]
            {
                new KeyValuePair<string, string>(
                "StorageFileModel", FuncSerializeToJson(model)),
            };

            using (var formData = new MultipartFormDataContent())
            {
                foreach (var parameter in parameters)
                {
                    formData.Add(new StringContent(parameter.Value), parameter.Key);
                }

                var byteArrayContent = new ByteArrayContent(fileBytes);
                byteArrayContent.Headers.ContentDisposition =
                    new ContentDispositionHeaderValue("attachment")
                    {
                        FileName = GetNewFileNameWithRelativePath(model.Filename)
                    };

                formData.Add(byteArrayContent);

                var url = StorageOperations.Url + "api/FileStorage/PostStorageFile";
                HttpResponseMessage response = Client.PostAsync(url, formData).Result;

                //module might need to sniff if upload is complete
                model.Uploadcompleted = false;

                // model is the caller's object, so after the call it shows whether the status was
                // exactly 200 OK. Any other success code, such as 201, leaves it false.
                if (response.StatusCode == System.Net.HttpStatusCode.OK)
                {
                    model.Uploadcompleted = true;
                }

                return response;
            }
        }

        /// <summary>
        /// Reads all bytes from the reader until the end of its stream.
        /// </summary>
        /// <example>
        ///     e.g 
        /// var stream = GetFileStream();
        /// byte[] bytes = StorageOperations.ReadAllBytes(br);
        /// stream = new MemoryStream(bytes);
        /// </example>
        /// <param name="reader">instance of a BinaryReader</param>
        /// <returns></returns>
        public static byte[] ReadAllBytes(BinaryReader reader)
        {
            using (MemoryStream ms = new MemoryStream())
            {
                // Reads in 4096-byte chunks until Read returns 0. For example, a 10000-byte stream
                // is read as 4096, 4096 and 1808 bytes. An empty stream yields an empty array. The
                // reader itself is not disposed here.
                byte[] buffer = new byte[4096];
                int count;
                while ((count = reader.Read(buffer, 0, buffer.Length)) != 0)
                    ms.Write(buffer, 0, count);
                return ms.ToArray();
            }
        }

        /// <summary>
        /// Returns the response body on 200 OK and otherwise the status code's enum name, for
        /// example NotFound. Callers get a string either way and must tell the two cases apart.
        /// </summary>
        public static string GetPolicyFiles(string policyid, string token, string url)
        {
            string filesForPolicy = string.Empty;
            Client.DefaultRequestHeaders.Accept.Clear();
            Client.DefaultRequestHeaders.Authorization = new AuthenticationHeaderValue("Basic", token);
            // The policy id is appended directly to the query string, and the base url must end
            // with a slash for the path to join correctly.
            HttpResponseMessage response = Client.GetAsync(url + "api/FileStorage/GetFileListingForPolicy?policyId=" + policyid).Result;

            filesForPolicy = Convert.ToString(response.StatusCode);
            if (response.StatusCode == System.Net.HttpStatusCode.OK)
            {
                filesForPolicy = response.Content.ReadAsStringAsync().Result;
            }

            return filesForPolicy;
        }

        /// <summary>
        /// Gets the file.
        /// </summary>
        /// <param name="selectedModel">The selected model.</param>
        /// <param name="token">The token.</param>
        /// <returns>the decompressed file contents.</returns>
        public static MemoryStream GetFile(
            StorageFileModel selectedModel, 
            string token,
            string url)
        {
            // The stream is created first, so an empty download returns an empty stream positioned
            // at 0.
            MemoryStream memoryStream = new MemoryStream();

            Uri uri = new Uri(
                url + "api/FileStorage/StorageFile?fileId=" + 
                selectedModel.FileId);

            // Unlike the posting methods, this uses its own client and the url argument rather
            // than the shared Client and Url.
            using (HttpClient httpClient = new HttpClient())
            {
                httpClient.DefaultRequestHeaders.Accept.Clear();
                httpClient.DefaultRequestHeaders.Authorization =
                    new AuthenticationHeaderValue("Basic", token);

                // The whole body is buffered into bytes before inflating, so an empty body can be
                // detected and decompression skipped.
                Stream stream = httpClient.GetStreamAsync(uri).Result;

                byte[] bytes = null;
                using (BinaryReader br = new BinaryReader(stream))
                {
                    bytes = StorageOperations.ReadAllBytes(br);
                }

                if (bytes != null && bytes.Length > 0)
                {
                    try
                    {
                        // The bytes are treated as deflate data by Ionic.Zlib. The inflated output
                        // is copied into memoryStream and rewound, so the caller reads from the
                        // start.
                        DeflateStream decompressionStream = new DeflateStream(
                            new MemoryStream(bytes), CompressionMode.Decompress, CompressionLevel.BestSpeed);
                        decompressionStream.CopyTo(memoryStream);
                        memoryStream.Seek(0, SeekOrigin.Begin);
                    }
                    catch
                    {
                        if (memoryStream != null)
                        {
                            memoryStream.Close(); 
                        }
                    }
                }
            }

            return memoryStream;
        }

        /// <summary>
        /// Requests the file's MD5 by fileId with md5=true. On 200 OK it returns the body text
        /// as-is; any other status gives an empty string.
        /// </summary>
        public static string GetMd5(
            StorageFileModel selectedModel,
            string token,
            string url)
        {
            string md5 = string.Empty;
            using (HttpClient httpClient = new HttpClient())
            {
                httpClient.DefaultRequestHeaders.Accept.Clear();
                httpClient.DefaultRequestHeaders.Authorization =
                    new AuthenticationHeaderValue("Basic", token);

                HttpResponseMessage responseMessage = httpClient.GetAsync(
                    url + 
                    "api/FileStorage/?fileId=" +
                    selectedModel.FileId + "&md5=true").Result;

                if (responseMessage.StatusCode == System.Net.HttpStatusCode.OK)
                {
                    md5 = responseMessage.Content.ReadAsStringAsync().Result;
                }
            }

            return md5;
        }

        /// <summary>
        /// Builds the stored name from a year/month folder plus a new GUID. For example, Report.PDF
        /// gives yyyy/MM/&lt;guid&gt;.pdf, with the extension lower-cased. A name without an
        /// extension, such as logo, becomes yyyy/MM/&lt;guid&gt;.logo. The slashes in the format
        /// string are the current culture's date separator.
        /// </summary>
        private static string GetNewFileNameWithRelativePath(string filename)
        {
            if (Path.GetExtension(filename).Length > 0)
                return System.IO.Path.Combine(DateTime.Now.ToString("yyyy/MM/"), Guid.NewGuid() + Path.GetExtension(filename.ToLower()));
            else
                return System.IO.Path.Combine(DateTime.Now.ToString("yyyy/MM/"), string.Format("{0}.{1}", Guid.NewGuid().ToString(), filename.ToLower()));
        }
    }
}
