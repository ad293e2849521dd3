/*
 * Keeps a page's view state and control state in SQL Server instead of the rendered form, sending
 * only a GUID to the browser in the __VIEWSTATEGUID hidden field. Save serializes both states as a
 * Pair with the page's StateFormatter and passes the text, GUID and page path to stpSaveViewState,
 * then writes the GUID into the response. On the next post-back, Load reads that GUID from the
 * form and fetches the Pair through stpLoadViewState. A second pair of methods does the same with
 * zipped binary data through other procedures. Connection strings come from configuration, with
 * separate keys for test or developer machines and for live ones.
 */
using System;
using System.IO;
using System.Collections.Specialized;
using System.Configuration;
using System.Web;
using System.Web.SessionState;
using System.Web.UI;
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;
using System.Data;
using System.Data.SqlClient;
using zlib = ICSharpCode.SharpZipLib.Zip;

namespace PRISATRO.Utilities
{
    /// <summary>
    /// The page fills the inherited ViewState and ControlState properties before Save and reads
    /// them after Load.
    /// </summary>
    public class SqlPageStatePersister : PageStatePersister
    {
        public override void Load()
        {
            LoadState();
        }

        public override void Save()
        {
            SaveState();
        }

        /// <summary>
        /// Looks up the stored row by the posted GUID and, when one exists, deserializes its Value
        /// column into the saved Pair, with First as view state and Second as control state. Every
        /// exception is caught and dropped, so a missing row, a database error or unreadable data
        /// all leave both states as they were.
        /// </summary>
        private void LoadState()
        {
            try
            {
                Guid viewStateGuid = GetViewStateId();
                IStateFormatter formatter = StateFormatter;

                using (SqlConnection conn =
                           new SqlConnection(GetConnectionString()))
                {
                    using (SqlCommand cmd =
                               new SqlCommand("stpLoadViewState", conn))
                    {
                        cmd.CommandType = CommandType.StoredProcedure;
                        cmd.Parameters.Add("@viewStateId", SqlDbType.UniqueIdentifier).Value = viewStateGuid;
                        conn.Open();
                        using (SqlDataReader dr = cmd.ExecuteReader())
                        {
                            if (dr.Read())
                            {
                                // The column is read as text and handed to the formatter, which
                                // expects the same string its Serialize produced in SaveState.
                                Pair pair = (Pair)formatter.Deserialize(dr["Value"].ToString());
                                ViewState = pair.First;
                                ControlState = pair.Second;
                            }
                        }
                        conn.Close();
                    }
                }
            }
            catch
            {
            }
        }

        /// <summary>
        /// Does nothing when both states are null or the page has no session. Otherwise it saves
        /// the serialized Pair under the GUID from GetViewStateId. The GUID goes into the form only
        /// after the write returns, so a database exception propagates out of Save before any id is
        /// rendered.
        /// </summary>
        private void SaveState()
        {
            if (ViewState != null || ControlState != null)
            {
                if (Page.Session != null)
                {
                    // Serialize the state.
                    IStateFormatter formatter = StateFormatter;
                    Pair pair = new Pair(ViewState, ControlState);
                    // Reuses the GUID posted with this request when there is one, so the page
                    // keeps one id across round trips; a first request gets a new GUID.
                    Guid viewStateGuid = GetViewStateId();

                    using (SqlConnection conn =
                               new SqlConnection(GetConnectionString()))
                    {
                        using (SqlCommand cmd =
                                   new SqlCommand("stpSaveViewState", conn))
                        {
                            cmd.CommandType = CommandType.StoredProcedure;
                            cmd.Parameters.Add("@guidViewStateId", SqlDbType.UniqueIdentifier).Value = viewStateGuid;
                            cmd.Parameters.Add("@txtValue", SqlDbType.Text).Value = formatter.Serialize(pair);
                            // The path is cut to 200 characters to fit the VarChar(200) parameter.
                            cmd.Parameters.Add("@strPage", SqlDbType.VarChar, 200).Value = StringLib.SubString(Page.Request.Url.LocalPath, 0, 200);
                            conn.Open();
                            cmd.ExecuteNonQuery();
                            conn.Close();
                        }
                    }

                    // If the page already has a hidden input with this id its value is updated;
                    // otherwise a hidden field is registered for rendering. Either way the next
                    // post-back carries the GUID back to GetViewStateId.
                    HtmlInputHidden hidden = Page.FindControl("__VIEWSTATEGUID") as HtmlInputHidden;
                    if (hidden == null) Page.ClientScript.RegisterHiddenField("__VIEWSTATEGUID", viewStateGuid.ToString());
                    else hidden.Value = viewStateGuid.ToString();
                }
            }
        }

        /// <summary>
        /// Same flow as LoadState against stpLoadViewStateCompressed, but the Value column is a
        /// byte array that DecompressData turns back into the formatter's base64 text before
        /// deserializing. Failures are swallowed here as well.
        /// </summary>
        private void LoadCompressed()
        {
            try
            {
                Guid viewStateGuid = GetViewStateId();
                IStateFormatter formatter = StateFormatter;

                using (SqlConnection conn =
                           new SqlConnection(GetConnectionString()))
                {
                    using (SqlCommand cmd =
                               new SqlCommand("stpLoadViewStateCompressed", conn))
                    {
                        cmd.CommandType = CommandType.StoredProcedure;
                        cmd.Parameters.Add("@viewStateId", SqlDbType.UniqueIdentifier).Value = viewStateGuid;
                        conn.Open();
                        using (SqlDataReader dr = cmd.ExecuteReader())
                        {
                            if (dr.Read())
                            {
                                Pair pair = (Pair)formatter.Deserialize(DecompressData((byte[])dr["Value"]));
                                ViewState = pair.First;
                                ControlState = pair.Second;
                            }
                        }
                        conn.Close();
                    }
                }

            }
            catch
            {
            }
        }

        /// <summary>
        /// Same flow as SaveState, except the serialized text is zipped by CompressData and sent as
        /// an Image parameter to stpSaveViewStateCompressed.
        /// </summary>
        private void SaveCompressed()
        {
            if (ViewState != null || ControlState != null)
            {
                if (Page.Session != null)
                {
                    // Serialize the state.
                    IStateFormatter formatter = StateFormatter;
                    Pair pair = new Pair(ViewState, ControlState);
                    Guid viewStateGuid = GetViewStateId();

                    using (SqlConnection conn =
                               new SqlConnection(GetConnectionString()))
                    {
                        using (SqlCommand cmd =
                                   new SqlCommand("stpSaveViewStateCompressed", conn))
                        {
                            cmd.CommandType = CommandType.StoredProcedure;
                            cmd.Parameters.Add("@guidViewStateId", SqlDbType.UniqueIdentifier).Value = viewStateGuid;
                            cmd.Parameters.Add("@imgValue", SqlDbType.Image).Value = CompressData(formatter.Serialize(pair));
                            cmd.Parameters.Add("@strPage", SqlDbType.VarChar, 200).Value = StringLib.SubString(Page.Request.Url.LocalPath, 0, 200);
                            conn.Open();
                            cmd.ExecuteNonQuery();
                            conn.Close();
                        }
                    }

                    HtmlInputHidden hidden = Page.FindControl("__VIEWSTATEGUID") as HtmlInputHidden;
                    if (hidden == null) Page.ClientScript.RegisterHiddenField("__VIEWSTATEGUID", viewStateGuid.ToString());
                    else hidden.Value = viewStateGuid.ToString();
                }
            }
        }

        public SqlPageStatePersister(Page page)
            : base(page)
        {
        }

        /// <summary>
        /// Returns the GUID from the posted __VIEWSTATEGUID field, or a new GUID when the field is
        /// missing, empty or not a valid GUID. A new GUID at load time finds no stored row, so the
        /// page starts without saved state.
        /// </summary>
        private Guid GetViewStateId()
        {
            string viewStateGuid = Page.Request.Form["__VIEWSTATEGUID"];
            if (string.IsNullOrEmpty(viewStateGuid) || viewStateGuid.Length < 1)
                return (Guid.NewGuid());

            try
            {
                return (new Guid(viewStateGuid));
            }
            catch (FormatException)
            {
                return (Guid.NewGuid());
            }
        }

        /// <summary>
        /// Picks the key by machine, as GenericLib.IsTestOrDeveloperMachine reports it:
        /// ViewStateInhouseConnectionString on test or developer machines,
        /// ViewStateLiveConnectionString otherwise. For that key it tries appSettings first, then
        /// connectionStrings, then the secureAppSettings section if it exists as a
        /// NameValueCollection. When none of them has the key, the result is empty or null.
        /// </summary>
        public static string GetConnectionString()
        {
            NameValueCollection settings = ConfigurationManager.GetSection("secureAppSettings") as NameValueCollection;
            string connectionString = string.Empty;

            if (GenericLib.IsTestOrDeveloperMachine())
            {
                if (ConfigurationManager.AppSettings["ViewStateInhouseConnectionString"] != null)
                {
                    connectionString = ConfigurationManager.AppSettings["ViewStateInhouseConnectionString"];
                }
                else if (ConfigurationManager.ConnectionStrings["ViewStateInhouseConnectionString"] != null)
                {
                    connectionString = ConfigurationManager.ConnectionStrings["ViewStateInhouseConnectionString"].ConnectionString;
                }
                else if (String.IsNullOrEmpty(connectionString))
                {
                    if (settings != null)
                    { connectionString = settings["ViewStateInhouseConnectionString"]; }
                }
                return (connectionString);
            }
            else
            {
                if (ConfigurationManager.AppSettings["ViewStateLiveConnectionString"] != null)
                {
                    connectionString = ConfigurationManager.AppSettings["ViewStateLiveConnectionString"];
                }
                else if (ConfigurationManager.ConnectionStrings["ViewStateLiveConnectionString"] != null)
                {
                    connectionString = ConfigurationManager.ConnectionStrings["ViewStateLiveConnectionString"].ConnectionString;
                }
                else if (String.IsNullOrEmpty(connectionString))
                {
                    if (settings != null)
                    { connectionString = settings["ViewStateLiveConnectionString"]; }
                }
                return (connectionString);
            }
        }
        /// <summary>
        /// Decodes the base64 state text to raw bytes and writes them as a single zip entry named
        /// "state" at compression level 4. Finish writes the zip's closing records before the
        /// buffer is taken.
        /// </summary>
        private static byte[] CompressData(string stateData)
        {
            MemoryStream msOutput = new MemoryStream();
            using (zlib.ZipOutputStream zipInput = new zlib.ZipOutputStream(msOutput))
            {
                zipInput.SetLevel(4);
                zlib.ZipEntry newEntry = new zlib.ZipEntry("state");

                // The stream will contain a regular base64 string contents of __VIEWSTATE.  Need to
                // convert it to binary because deflator will only accept data types byte[], string, and FileStream.
                byte[] binaryData = Convert.FromBase64String(stateData);
                newEntry.Size = binaryData.Length;
                newEntry.DateTime = DateTime.Now;

                zipInput.PutNextEntry(newEntry);
                zipInput.Write(binaryData, 0, binaryData.Length);
                zipInput.Finish();
                zipInput.Flush();

                byte[] compressed = msOutput.GetBuffer();
                return (compressed);
            }
        }
        /// <summary>
        /// Reads the first zip entry in 2048-byte chunks until Read returns 0; if the archive holds
        /// no entry, the output stays empty.
        /// </summary>
        private static string DecompressData(byte[] stateData)
        {
            zlib.ZipInputStream zipInput = new zlib.ZipInputStream(new MemoryStream(stateData));
            zlib.ZipEntry theEntry = zipInput.GetNextEntry();
            MemoryStream output = new MemoryStream();

            if (theEntry != null)
            {
                int size = 2048;
                byte[] data = new byte[2048];

                while (true)
                {
                    size = zipInput.Read(data, 0, data.Length);
                    if (size > 0)
                        output.Write(data, 0, size);
                    else
                        break;
                }
            }
            zipInput.Close();

            // we can't convert a bare base64 to text as it is binary content, will probably have byte 0.  instead,
            // do what HiddenFieldPageStatePersister does: return an encoded base64 string.
            byte[] outArray = new byte[output.Length]; output.Position = 0; output.Read(outArray, 0, outArray.Length);
            output.Close();
            return (Convert.ToBase64String(outArray));
        }
    }
}
