/*
 * Decides whether an agency account may use a product by reading its row from a validation table,
 * and also reads agency addresses and product lists from that database. IsAccountValid maps a
 * product ID to a product code and calls UROK, which loads the row's hold, cancel, user and usage
 * figures into the instance fields through LoadAccountInfo and, for an active account, copies
 * those counts into the agency table on the admin connection. The fields keep the last
 * validation's results for the read-only properties, and ValidationMessage gives the reason for a
 * false result. Connection strings come from appSettings, falling back to the secureAppSettings
 * section.
 */
using System;
using System.Collections.Generic;
using System.Configuration;
using System.Collections.Specialized;
using System.Data.SqlClient;
using PRISATRO.Utilities.Database;

namespace PRISATRO.Utilities
{
	public class RUOKValidator
	{
		/// <summary>
		/// UROK accepts this account number at once, without querying the database or touching any
		/// field.
		/// </summary>
		private const string DEMO_ACCOUNT_NUMBER = "999999";

		private string m_accountNumber = "";
		private string m_productCode = "";
		private bool m_onHold = false;
		private bool m_cancelled = false;
		/// <summary>
		/// InvalidNum marks a count that has not been loaded; InitObjectProperties sets all three
		/// back to it before each load.
		/// </summary>
		private int m_TotalStoragePurchased = PRISATROConstants.InvalidNum;
		private int m_NumberOfUsers = PRISATROConstants.InvalidNum;
		private int m_NumberOfActiveCompanies = PRISATROConstants.InvalidNum;
		/// <summary>
		/// Copied onto HandleExceptions of the database objects in UROK and
		/// UpdateAgencyAccountInfo; the lookup methods leave their database objects at the default.
		/// </summary>
		private bool m_shouldDatabaseHandleExceptions = true;

		/// <summary>
		/// Set on every failure path of IsAccountValid and UROK; InitObjectProperties blanks it, so
		/// after a successful database lookup it is empty.
		/// </summary>
		private string m_validationMessage = "";
        private string m_connectionString = "";
        private string m_adminConnectionString = "";

        #region Properties
        public string ConnectionString
        {
            get { return m_connectionString; }
            set { m_connectionString = value; }
        }

        public string AdminConnectionString
        {
            get { return m_adminConnectionString; }
            set { m_adminConnectionString = value; }
        }

		public bool ShouldDatabaseHandleExceptions
		{
			get {return m_shouldDatabaseHandleExceptions;}
			set {m_shouldDatabaseHandleExceptions = value;}
		}

		public string AccountNumber
		{
			get {return m_accountNumber;}
			set {m_accountNumber = value;}
		}

		public string ProductCode
		{
			get {return m_productCode;}
			set {m_productCode = value;}
		}

		public bool OnHold
		{
			get {return m_onHold;}
		}

		public bool Cancelled
		{
			get {return m_cancelled;}
		}

		public int StorageUnitsPurchased
		{
			get {return m_TotalStoragePurchased;}
		}

		public int NumberOfUsers
		{
			get {return m_NumberOfUsers;}
		}

		public int NumberOfActiveCompanies
		{
			get {return m_NumberOfActiveCompanies;}
		}

		public string ValidationMessage
		{
			get {return m_validationMessage;}
		}

        #endregion

        #region Constructor
        /// <summary>
        /// Each string is read from appSettings first; only when that is missing or empty is the
        /// secureAppSettings section consulted, and if both lack the key the property stays null or
        /// empty.
        /// </summary>
        public RUOKValidator()
        {
            // GetSection gives null when the section is absent, and the as-cast gives null when it
            // is not a NameValueCollection; the null checks below cover both.
            NameValueCollection nvc = ConfigurationManager.GetSection("secureAppSettings") as NameValueCollection;

            ConnectionString = ConfigurationManager.AppSettings["RUOKConnectionString"];
            if (string.IsNullOrEmpty(ConnectionString))
            {
                if (null != nvc)
                    ConnectionString = nvc["RUOKConnectionString"];
            }

            AdminConnectionString = ConfigurationManager.AppSettings["AdminLiveConnectionString"];
            if (string.IsNullOrEmpty(AdminConnectionString))
            {
                if (null != nvc)
                    AdminConnectionString = nvc["AdminLiveConnectionString"];
            }
        }
        #endregion

        #region Methods
        /// <summary>
        /// Runs the agency's web-product procedure and turns each non-null PPCODE into a state:
        /// StringLib.SubString with 2, 2 gives the abbreviation that
        /// PRISATROConvert.StateAbbrevToEnum maps to USState. Every row adds an entry, so a state
        /// under several codes appears more than once; an agency with no rows gets an empty list.
        /// </summary>
        public List<USState> GetValidAthenaStatesForAgency(string accountNumber)
        {
            List<USState> retList = new List<USState>();

            PRISATRODatabase db = new PRISATRODatabase(this.ConnectionString);

            // The finally block closes the connection even when the procedure or a state
            // conversion throws.
            try
            {
                SqlDataReader rs = db.ExecStoredProcedure("stpGetWebProductsForAgency",
                                                          new ITCSQLParameter("@strAgencyAccountNumber", accountNumber, System.Data.SqlDbType.VarChar, 10));

                while (rs.Read())
                {
                    if (!Convert.IsDBNull(rs["PPCODE"]))
                    {
                        string abbrev = StringLib.SubString(rs["PPCODE"].ToString(), 2, 2);
                        USState state = PRISATROConvert.StateAbbrevToEnum(abbrev);
                        retList.Add(state);
                    }
                }

                return retList;
            }
            finally
            {
                db.CloseConnection();
            }
        }

        /// <summary>
        /// Same steps as GetValidAthenaStatesForAgency, with rows from
        /// stpGetHOWebProductsForAgency.
        /// </summary>
        public List<USState> GetValidHOAthenaStatesForAgency(string accountNumber)
        {
            List<USState> retList = new List<USState>();

            PRISATRODatabase db = new PRISATRODatabase(this.ConnectionString);

            try
            {
                SqlDataReader rs = db.ExecStoredProcedure("stpGetHOWebProductsForAgency",
                                                          new ITCSQLParameter("@strAgencyAccountNumber", accountNumber, System.Data.SqlDbType.VarChar, 10));

                while (rs.Read())
                {
                    if (!Convert.IsDBNull(rs["PPCODE"]))
                    {
                        string abbrev = StringLib.SubString(rs["PPCODE"].ToString(), 2, 2);
                        USState state = PRISATROConvert.StateAbbrevToEnum(abbrev);
                        retList.Add(state);
                    }
                }

                return retList;
            }
            finally
            {
                db.CloseConnection();
            }  
        }

        /// <summary>
        /// Joins every non-null PPCODE with a semicolon after each, so codes A and B give "A;B;"
        /// and an agency with no rows gives an empty string. Codes are returned whole, not cut down
        /// to a state.
        /// </summary>
        public string GetValidProductsForAgency(string accountNumber)
        {
            string retString = "";
            PRISATRODatabase db = new PRISATRODatabase(this.ConnectionString);
       
            try
            {
                SqlDataReader rs = db.ExecStoredProcedure("stpGetProductsForAgency",
                                                          new ITCSQLParameter("@strAgencyAccountNumber", accountNumber, System.Data.SqlDbType.VarChar, 10));

                while (rs.Read())
                {
                    if (!Convert.IsDBNull(rs["PPCODE"]))
                    {
                        retString += rs["PPCODE"].ToString() + ";";
                    }
                }

                return retString;
            }
            finally
            {
                db.CloseConnection();
            }
        }

        /// <summary>
        /// Both arguments are trimmed only for the emptiness test; a null argument throws
        /// NullReferenceException from Trim, and whitespace-only input fails with the message
        /// below. The untrimmed values go on to ProductIDToPPCode and UROK.
        /// </summary>
        public bool IsAccountValid(string aProductCode, string anAccountNumber)
        {
			if (!String.IsNullOrEmpty(anAccountNumber.Trim()) && !String.IsNullOrEmpty(aProductCode.Trim()))      
				return UROK(anAccountNumber, ProductIDToPPCode(aProductCode));
			
			m_validationMessage = "You must supply an accountnumber and product code in order to validate.";
			return false;
        }

        /// <summary>
        /// Returns true only when the first matching row shows the account neither cancelled nor on
        /// hold. Cancelled is tested first, so a row that is both cancelled and on hold reports
        /// cancellation.
        /// </summary>
        protected bool UROK(string accountNumber, string productCode)
        {
			//
			// The demo account will always return true.
			//
			if(accountNumber == DEMO_ACCOUNT_NUMBER)
				return true;

            //
            // set up locals
            //
            PRISATRODatabase db = new PRISATRODatabase(this.ConnectionString);

            bool retVal = true;

            db.HandleExceptions = this.ShouldDatabaseHandleExceptions;

            // Both values are embedded as quoted literals and so pass through SqlEscape; an
            // apostrophe in either would otherwise end the literal early.
            string strSQL = "Select * from tblRUOKValidationAllen (nolock) where AgAcctNum = '" + SqlEscape(accountNumber.ToString()) + "' and PPCode = '" + SqlEscape(productCode.ToString()) + "'";

            try
            {
                SqlDataReader rs = db.ExecSqlStatement(strSQL);

                if (rs.Read())
                {
					// Throws AccountLoadException if a column is missing; the finally block still
					// closes the connection.
					LoadAccountInfo(accountNumber, productCode, rs);

                    if (!this.Cancelled && !this.OnHold)
                    {
                        retVal = true;
                        // Runs on a second database object with the admin connection while this
                        // reader is still open, writing the counts LoadAccountInfo just stored, so
                        // it must follow that call.
                        UpdateAgencyAccountInfo();
                    }
                    else
                    {
                        retVal = false;
						if (this.Cancelled)
						{
							m_validationMessage = "The account has been cancelled.";
						}
						else
						{
							m_validationMessage = "The account has been placed on hold.";
						}
                    }
                }
                else
                {
					// Clears the fields so the properties do not keep values from an earlier
					// account.
					InitObjectProperties();

                    retVal = false;
                    m_validationMessage = "There were no records found for the account number and product code supplied, or the account has been cancelled.";
                }
            }
            finally
            {
                db.CloseConnection();
            }

            return retVal;
        }

		/// <summary>
		/// Writes the loaded user, storage and company counts onto the agency's row, matched by
		/// AccountNumber. The numbers go in as text, so an unloaded InvalidNum would be written as
		/// is; LoadAccountInfo sets all three, so call this only after it.
		/// </summary>
		protected void UpdateAgencyAccountInfo()
		{
            //
            // set up locals
            //
			PRISATRODatabase db = new PRISATRODatabase(this.AdminConnectionString);

			db.HandleExceptions = this.ShouldDatabaseHandleExceptions;

			string strSQL = "Update tblAgencies Set tblAgencies.NumUnitsPurchased = " + 
				Convert.ToString(this.m_TotalStoragePurchased) + ", " + 
				"tblAgencies.NumUsers = " + Convert.ToString(this.m_NumberOfUsers) + ", " + 
                "tblAgencies.NumActiveCompanies = " + Convert.ToString(this.m_NumberOfActiveCompanies) + " " +
                "where AgencyAccountNumber = '" + SqlEscape(AccountNumber.ToString()) + "'";

			try
			{
				db.ExecSqlStatement(strSQL);
			}
			finally
			{
				db.CloseConnection();
			}
		}

		/// <summary>
		/// Resets the fields first so nothing from a previous account survives a partial load, then
		/// reads the flags and counts from the reader's current row.
		/// </summary>
		protected void LoadAccountInfo(string accountNumber,string productCode,  SqlDataReader resultSet)
		{
			try
			{
				InitObjectProperties();

				//
				// Set the members.
				//
				this.m_accountNumber = accountNumber;
				this.m_productCode = productCode;

				// A flag is set only when the column's text is TRUE in any letter case; a bit
				// column read as Boolean prints True and matches, while 1 or Y would read as
				// false.
				this.m_onHold = (resultSet["PPOnHold"].ToString().ToUpper() == "TRUE");
				this.m_cancelled = (resultSet["PPCancelled"].ToString().ToUpper() == "TRUE");
                this.m_NumberOfUsers = PRISATROConvert.ToInt32(resultSet["numberofusers"], 0);

				// Uses the row's own PPCode, not the argument. For CPOSSW, maxusage counts storage
				// in thousands: maxusage 5 gives 5000 storage units and no companies; for any
				// other code maxusage is the company count and storage is 0.
				if(resultSet["PPCode"].ToString().ToUpper() == "CPOSSW")
				{
                    this.m_TotalStoragePurchased = PRISATROConvert.ToInt32(resultSet["maxusage"], 0) * 1000;
                    this.m_NumberOfActiveCompanies = 0;
				}
				else
				{
                    this.m_NumberOfActiveCompanies = PRISATROConvert.ToInt32(resultSet["maxusage"], 0);
                    this.m_TotalStoragePurchased = 0;
				}
			}
			catch(Exception x)
			{
				// Any failure, such as a missing column, is rethrown as AccountLoadException
				// carrying only the original message.
				throw new AccountLoadException(string.Format("The account information did not load properly: {0}", x.Message));
			}
		}

		/// <summary>
		/// Reads the primary-account row whose code matches LIKE 'CP__SW', where each underscore
		/// stands for any one character, so CPOSSW qualifies. With no match the returned object
		/// keeps its defaults; any error, connection failures included, becomes
		/// AccountLoadException.
		/// </summary>
		public RUOKAgencyInformation GetAgencyNameAndAddress(string agencyAccountNumber)
		{
			RUOKAgencyInformation retVal = new RUOKAgencyInformation();

			try
			{
				using (PRISATRODatabase db = new PRISATRODatabase(this.ConnectionString))
				{
					string strSQL =	"select AgName, AgAddress, AgCity, AgState, AgZip from tblRUOKValidationAllen with (nolock) " +
									"where AgAcctNum='"+SqlEscape(agencyAccountNumber)+"' and ppcode like 'CP__SW' and AgPrimaryAcct='Y'";

					System.Data.IDataReader rsResult = db.Execute<System.Data.IDataReader>(strSQL, System.Data.CommandType.Text);

					if(rsResult.Read())
					{
						retVal.AgencyName		= rsResult["AgName"].ToString();
						retVal.AgencyAddress	= rsResult["AgAddress"].ToString();
						retVal.AgencyCity		= rsResult["AgCity"].ToString();
						// The state is the position of AgState in
						// PRISATROConstants.StateAbbreviations cast to USState, so that array's
						// order must match the enum's.
						retVal.AgencyState		= (USState)IndexLib.GetStringIndex(rsResult["AgState"].ToString(), PRISATROConstants.StateAbbreviations, 0);
						retVal.AgencyZip		= rsResult["AgZip"].ToString();
					}
				}
			}
			catch(System.Exception ex)
			{
				throw new AccountLoadException("Agency name/address information did not load properly [" + ex.Message.Trim() + "]");
			}

			return retVal;
		}

		/// <summary>
		/// Looks for the primary-account row with the given product code and a maintenance due
		/// date; if none exists it retries with code CPXXSW. When both miss, the returned object
		/// keeps its defaults.
		/// </summary>
		public RUOKAgencyInformation GetRUOKAgencyInformation(string agencyAccountNumber, string productCode)
		{
			RUOKAgencyInformation retVal = new RUOKAgencyInformation();

			try
			{
				using (PRISATRODatabase db = new PRISATRODatabase(this.ConnectionString))
				{
					string strSQL =	
						String.Format("SELECT [AgName], [AgAddress], [AgCity], [AgState], [AgZip], [AgEmailAddr], [btAgEmailAddr], [MaintDueDate] " +
									  "FROM dbo.tblRUOKValidationAllen WITH (NOLOCK) " +									
									  "WHERE AgAcctNum='{0}' AND AgPrimaryAcct='Y' AND PPCode='{1}' " +
									  "AND MaintDueDate IS NOT NULL", SqlEscape(agencyAccountNumber), SqlEscape(productCode));

					System.Data.IDataReader rsResult = db.Execute<System.Data.IDataReader>(strSQL, System.Data.CommandType.Text);

					if (rsResult.Read())
					{
						retVal.AgencyName = rsResult["AgName"].ToString();
                        retVal.AgencyAddress = rsResult["AgAddress"].ToString();
                        retVal.AgencyCity = rsResult["AgCity"].ToString();
						retVal.AgencyState =  (USState)IndexLib.GetStringIndex(rsResult["AgState"].ToString(), PRISATROConstants.StateAbbreviations, 0);
						retVal.AgencyZip = rsResult["AgZip"].ToString();
						retVal.MaintenanceDueDate = rsResult["MaintDueDate"].ToString();

                        retVal.AgencyEmailAddress = PRISATROConvert.ToString(rsResult["AgEmailAddr"], string.Empty);
                        retVal.BillingEmailAddress = PRISATROConvert.ToString(rsResult["btAgEmailAddr"], string.Empty);
					}
                    else
                    {
                        // The first reader is closed so the retry does not run while a data reader
                        // is still open on the same connection.
                        if (!rsResult.IsClosed)
                            rsResult.Close();

                        strSQL = String.Format("SELECT [AgName], [AgAddress], [AgCity], [AgState], [AgZip], [AgEmailAddr], [btAgEmailAddr], [MaintDueDate] " +
                                               "FROM dbo.tblRUOKValidationAllen WITH (NOLOCK) " +
                                               "WHERE AgAcctNum='{0}' AND AgPrimaryAcct='Y' AND PPCode='CPXXSW' " +
                                               "AND MaintDueDate IS NOT NULL", SqlEscape(agencyAccountNumber));

                        rsResult = db.Execute<System.Data.IDataReader>(strSQL, System.Data.CommandType.Text);

                        if (rsResult.Read())
                        {
                            retVal.AgencyName = rsResult["AgName"].ToString();
                            retVal.AgencyAddress = rsResult["AgAddress"].ToString();
                            retVal.AgencyCity = rsResult["AgCity"].ToString();
                            retVal.AgencyState = (USState)IndexLib.GetStringIndex(rsResult["AgState"].ToString(), PRISATROConstants.StateAbbreviations, 0);
                            retVal.AgencyZip = rsResult["AgZip"].ToString();
                            retVal.MaintenanceDueDate = rsResult["MaintDueDate"].ToString();

                            retVal.AgencyEmailAddress = PRISATROConvert.ToString(rsResult["AgEmailAddr"], string.Empty);
                            retVal.BillingEmailAddress = PRISATROConvert.ToString(rsResult["btAgEmailAddr"], string.Empty);
                        }
                    }
				}
			}
			catch(System.Exception ex)
			{
				throw new AccountLoadException("RUOK agency information did not load properly [" + ex.Message.Trim() + "]");
			}

			return retVal;
		}

		/// <summary>
		/// Returns every field to its unloaded value, including the account number and product code
		/// set through the public properties, and clears ValidationMessage.
		/// </summary>
		protected void InitObjectProperties()
		{
			this.m_accountNumber = "";
			this.m_productCode = "";

			this.m_onHold = false;
			this.m_cancelled = false;
			this.m_TotalStoragePurchased = PRISATROConstants.InvalidNum;
			this.m_NumberOfUsers = PRISATROConstants.InvalidNum;
			this.m_NumberOfActiveCompanies = PRISATROConstants.InvalidNum;
			this.m_validationMessage = "";
		}

		/// <summary>
		/// Doubles each single quote so the value stays inside a quoted SQL literal, e.g. it's
		/// becomes it''s; null comes back as null.
		/// </summary>
		private static string SqlEscape(string value)
		{
			return value == null ? null : value.Replace("'", "''");
		}

		/// <summary>
		/// Text that does not parse as an Int32 is taken to be a code already and returned
		/// unchanged, e.g. CPOSSW stays CPOSSW. Every number, listed below or not, maps to CPOSSW
		/// because the default case returns the same code, so 1940 and 12 both give CPOSSW.
		/// TryParse accepts surrounding spaces and a sign, so " 12" also maps to CPOSSW.
		/// </summary>
		protected static string ProductIDToPPCode(string productID)
		{
            //
            // Avoid throwing unnecessary exception by de-facto checking string for conversion success.
            //
			int parsedInt;
			bool successfulParse = Int32.TryParse(productID, out parsedInt);			

			if(!successfulParse)
				return productID;

            //
            // This should only run for RUOK
            //
			switch(productID)
			{
                case "1940" : return "CPOSSW";
                case "2428" : return "CPOSSW";
				case "2621" : return "CPOSSW";
                case "2792" : return "CPOSSW";
                case "2840" : return "CPOSSW";
                case "2915" : return "CPOSSW";
                case "2958" : return "CPOSSW";
                case "3065" : return "CPOSSW";
                case "3112" : return "CPOSSW";
                case "3159" : return "CPOSSW";
                case "3426" : return "CPOSSW";
                case "3506" : return "CPOSSW";
                case "3543" : return "CPOSSW";
                case "3941" : return "CPOSSW";
                case "4091" : return "CPOSSW";
                case "4146" : return "CPOSSW";
                case "4252" : return "CPOSSW";
                case "4515" : return "CPOSSW";
                case "4577" : return "CPOSSW";
                case "4579" : return "CPOSSW";
                case "4575" : return "CPOSSW";
                case "4576" : return "CPOSSW";
                case "4578" : return "CPOSSW";
                case "4596" : return "CPOSSW";
                case "4591" : return "CPOSSW";
                case "4590" : return "CPOSSW";
                case "4607" : return "CPOSSW";
                case "4597" : return "CPOSSW";
                case "4592" : return "CPOSSW";
                case "4598" : return "CPOSSW";
                case "4593" : return "CPOSSW";
                case "4582" : return "CPOSSW";
                case "4588" : return "CPOSSW";
                case "4584" : return "CPOSSW";
                case "4599" : return "CPOSSW";
                case "4587" : return "CPOSSW";
                case "4594" : return "CPOSSW";
                case "4600" : return "CPOSSW";
                case "4602" : return "CPOSSW";
                case "4589" : return "CPOSSW";
                case "4601" : return "CPOSSW";
                case "4586" : return "CPOSSW";
                case "4581" : return "CPOSSW";
                case "4585" : return "CPOSSW";
                case "4603" : return "CPOSSW";
                case "1982" : return "CPOSSW";
                case "4604" : return "CPOSSW";
                case "4605" : return "CPOSSW";
                case "4580" : return "CPOSSW";
                case "4595" : return "CPOSSW";
                case "4606" : return "CPOSSW";

				default : return "CPOSSW";
			}
		}
        #endregion
    }
}
