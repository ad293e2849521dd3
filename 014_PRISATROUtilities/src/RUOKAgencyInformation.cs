/*
 * Serializable data holder for an agency's name, postal address, state, contact email addresses
 * and maintenance due date. Each value is a plain read/write property with no validation.
 */
using System;

namespace PRISATRO.Utilities
{
	/// <summary>
	/// Summary description for RUOKAgencyInformation.
	/// </summary>
	[Serializable()]
	public class RUOKAgencyInformation 
	{
		#region Private Members

		private string m_agencyName;
		private string m_agencyAddress;
		private string m_agencyCity;
		private USState m_agencyState;
		private string m_agencyZip;
		/// <summary>
		/// The due date is kept as a string, so no date parsing or checking happens here.
		/// </summary>
		private string m_maintenanceDueDate;
		/// <summary>
		/// Billing and agency email addresses are stored separately, and neither is checked for
		/// format.
		/// </summary>
		private string m_billingEmailAddress;
		private string m_agencyEmailAddress;

		#endregion

		#region Public Properties

		public string AgencyName
		{
			get{ return m_agencyName; }
			set{ m_agencyName = value; }
		}

		public string AgencyAddress
		{
			get{ return m_agencyAddress; }
			set{ m_agencyAddress = value; }
		}

		public string AgencyCity
		{
			get{ return m_agencyCity; }
			set{ m_agencyCity = value; }
		}

		public USState AgencyState
		{
			get{ return m_agencyState; }
			set{ m_agencyState = value; }
		}

		public string AgencyZip
		{
			get{ return m_agencyZip; }
			set{ m_agencyZip = value; }
		}

		public string MaintenanceDueDate
		{
			get{ return m_maintenanceDueDate; }
			set{ m_maintenanceDueDate = value; }
		}

		public string BillingEmailAddress
		{
			get{ return m_billingEmailAddress; }
			set{ m_billingEmailAddress = value; }
		}

		public string AgencyEmailAddress
		{
			get{ return m_agencyEmailAddress; }
			set{ m_agencyEmailAddress = value; }
		}

		#endregion
	}
}
