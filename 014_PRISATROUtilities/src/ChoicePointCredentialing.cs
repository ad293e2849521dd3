/*
 * Requests a credential by posting user name, password, account number and product number to a
 * live or test validation page through PostSubmitter. It then splits the reply into Credential,
 * Warnings and Errors. GetChoicePointCredential drives the sequence: it clears earlier results,
 * builds the request with CreateRequest, posts it, and hands the reply to ProcessResponse, which
 * fills the three members. A failed post is caught and turned into an empty reply, which
 * ProcessResponse reports as the server being unavailable. Results live in instance fields that
 * each call resets, so concurrent calls on one instance share them.
 */
using System;
using System.Collections.Generic;

namespace PRISATRO.Utilities
{
    ///<summary>
    ///This wrapper gets a ChoisePoint credential
    ///</summary>
    public class ChoicePointCredentialing
    {
        #region Constants

        /// <summary>
        /// GetChoicePointCredential uses this address unless useTestUrl is true, in which case it
        /// uses TestUrl.
        /// </summary>
        private const string LiveUrl = @"https://www.authgateway.example/creditcredentialing/ValidateUser.aspx";
        private const string TestUrl = @"https://staging.authgateway.example/creditcredentialing/ValidateUser.aspx";

        #endregion

        #region Members

        /// <summary>
        /// Warnings and Errors can be replaced through their setters, but GetChoicePointCredential
        /// calls Clear on both, so they must not be set to null before a call.
        /// </summary>
        private List<string> m_warnings = new List<string>();
        public List<string> Warnings { get { return m_warnings; } set { m_warnings = value; } }

        private List<string> m_errors = new List<string>();
        public List<string> Errors { get { return m_errors; } set { m_errors = value; } }

        /// <summary>
        /// Stays empty unless the reply has a field containing "Credential" or the reply is blank.
        /// </summary>
        private string m_credential = "";
        public string Credential { get { return m_credential; } set { m_credential = value; } }
        #endregion

        #region Protected Methods

        ///<summary>
        ///Creates the HTTP request
        ///</summary>
        protected PostSubmitter CreateRequest(string userName, string password, string accountNumber, string productNumber, string url)
        {
            // The four values are posted under the exact form field names UserName, Password,
            // AccountNum and ProductNum.
            PostSubmitter postOut = new PostSubmitter(url);

            // Post to the server and get the HTML output as a string.
            postOut.PostItems.Add("UserName", userName);
            postOut.PostItems.Add("Password", password);
            postOut.PostItems.Add("AccountNum", accountNumber);
            postOut.PostItems.Add("ProductNum", productNumber);

            return postOut;
        }

        ///<summary>
        ///Processes the String response from the above request.
        ///</summary>
        protected void ProcessResponse(string response, string userName)
        {
            // A whitespace-only reply counts as empty and goes to the unavailable branch.
            if (response.Trim() != "")
            {
                //Split the multiple response fields 
                string[] sAMsg = response.Split(new Char[] { ';' });

                //Parse each response field looking for possible errors
                foreach (string sMsg in sAMsg)
                {
                    // The checks are ordinal and case-sensitive and run in this order, so a field
                    // containing both "Credential" and "Warning" is taken as the credential.
                    if (sMsg.Contains("Credential"))
                    {
                        // Starts one past the first '='. With no '=', IndexOf gives -1 and the
                        // start becomes 0, so the whole field is taken. A later credential field
                        // overwrites an earlier one.
                        m_credential = StringLib.SubString(sMsg, sMsg.IndexOf("=", StringComparison.OrdinalIgnoreCase) + 1, sMsg.Length);                        
                    }
                    else if (sMsg.Contains("Warning"))
                    {
                        // Uses the same pattern keyed on the first '-'. With no hyphen, the whole
                        // field is added as the warning.
                        m_warnings.Add(StringLib.SubString(sMsg, sMsg.IndexOf("-", StringComparison.OrdinalIgnoreCase) + 1, sMsg.Length));
                    }
                    else if (!string.IsNullOrEmpty(sMsg) & !sMsg.Contains("Success"))
                    {                        
                        //parse out the error string
                        switch (StringLib.SubString(sMsg, sMsg.IndexOf(":", StringComparison.OrdinalIgnoreCase) + 2, 2).Replace("-", "").Trim())
                        {
                            // Empty fields and fields containing "Success" never reach this
                            // switch. The code is read starting two characters past the first
                            // colon, with hyphens and surrounding spaces stripped, so a field like
                            // "Error: 2-..." maps to case "2".
                            case "1": //UNANAME_LOCATOR_NOT_FOUND 
                                m_errors.Add(string.Format("Unknown user {0}", userName));
                                break;
                            case "2": //UPASSWORD_MISMATCH
                                m_errors.Add(string.Format("Incorrect password for user {0}", userName));
                                break;
                            case "3": //PASSWORD_EXPIRED
                                m_errors.Add(string.Format("Password expired for user {0}", userName));
                                break;
                            case "4": //BLANK_UNAME
                                m_errors.Add("User name not entered");
                                break;
                            case "5": //BLANK_PASSWORD
                                m_errors.Add("Password not entered");
                                break;
                            case "6": //DB_EXCEPTION
                                // Keeps the text after the first '[' and strips any remaining
                                // brackets, so a field ending in "[timeout]" yields "Database
                                // error: timeout".
                                string sDbMsg = StringLib.SubString(sMsg, sMsg.IndexOf('[') + 1, sMsg.Length);
                                sDbMsg = sDbMsg.Replace("[", "").Replace("]", "");
                                m_errors.Add(string.Format("Database error: {0}", sDbMsg));
                                break;
                            case "7": //BLANK_ACCOUNTNUM
                                m_errors.Add("Account number missing");
                                break;
                            case "8": //INVALID_PRODNUM
                                m_errors.Add("Product number missing or invalid");
                                break;
                            case "9": //USER_EMAIL_NOT_VERIFIED
                                m_errors.Add("Account not active - email address not verified");
                                break;
                            // Any code outside "1" to "9", including a blank or two-digit one,
                            // lands here.
                            default: //Unknown error return
                                m_errors.Add("Unknown error");
                                break;
                        }
                    }
                }
            }
            else
            {
                // A blank reply also sets Credential to this message, so a non-empty Credential
                // alone does not mean success; Errors must be checked.
                m_credential = "Credentialing server unavailable";
                m_errors.Add("Credentialing server unavailable");
            }
        }
        #endregion

        #region Public Methods

        /// <summary>
        /// Gets the credential hash from the ChoicePoint web service
        /// </summary>
        public void GetChoicePointCredential(string userName, string password,
                         string accountNumber, string productNumber, bool useTestUrl)
        {
            //initialize
            m_warnings.Clear();
            // These resets are needed because ProcessResponse only appends to the lists and sets
            // Credential just when a matching field appears.
            m_errors.Clear();
            m_credential = "";

            string url = LiveUrl;
            if (useTestUrl)
                url = TestUrl;

            PostSubmitter request = CreateRequest(userName, password, accountNumber, productNumber, url);

            string sMsg;
            // The exception itself is dropped; only the unavailable message reaches Errors.
            try
            {
                sMsg = request.Post();
            }
            catch
            {
                sMsg = "";
            }

            ProcessResponse(sMsg, userName);
        }
        #endregion
    }
}
