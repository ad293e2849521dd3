' Declares helper members of the frmDownTrans form class: a fixed whitelist test on field names,
' plus private enums and a structure that give names to numeric codes and grouped strings.
' ShouldInsertFieldValue is a pure function of its argument: it reads no form state and keeps
' none, so it can be called in any order and any number of times. The enums and structure are only
' declared here and hold no data of their own. The imported namespaces bring database, billing and
' EDI types into scope for this part of the class.
Imports System.Data.SqlClient
Imports InsurancePro.PrjFunc
Imports InsurancePro.Billing.BillFunc
Imports InsurancePro.Billing
Imports PRISATRO.Insurance.AU
Imports InsuranceProEDI
Partial Friend Class frmDownTrans
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Answers True only when fld exactly equals one of the listed column-style names and False for
    ''' anything else. The list covers policy dates and terms, applicant contact details, up to six
    ''' drivers, up to six vehicles with their coverages, liability limits, agent and agency
    ''' commission and fee fields, billing settings and audit timestamps. The caller can use the
    ''' result to filter a set of field names down to the ones that should be carried into an
    ''' insert.
    ''' </summary>
    Private Function ShouldInsertFieldValue(fld As String) As Boolean

        ' The chain uses Or rather than OrElse, so every comparison is evaluated even after one
        ' matches. Strings compare under the project's Option Compare setting. With the default
        ' binary comparison, a name must match its listed casing exactly: "fName1" and "fname5",
        ' or "dlstate1" and "dlState5", are separate entries as written. For example, "FNAME1"
        ' would return False under binary comparison.
        If fld = "policyEffDate" _
            Or fld = "policyTerm" _
            Or fld = "policyExpDate" _
            Or fld = "policyRenDate" _
            Or fld = "policyType" _
            Or fld = "applicantName" _
            Or fld = "addressStreet" _
            Or fld = "addressCity" _
            Or fld = "addressState" _
            Or fld = "addressZip" _
            Or fld = "homePhone" _
            Or fld = "workPhone" _
            Or fld = "ownHome" _
            Or fld = "priorInsurance" _
            Or fld = "priorMarket" _
            Or fld = "priorMarketIndex" _
            Or fld = "priorLapse" _
            Or fld = "numDrivers" _
            Or fld = "numVeh" _
            Or fld = "fName1" _
            Or fld = "lName1" _
            Or fld = "dob1" _
            Or fld = "gender1" _
            Or fld = "married1" _
            Or fld = "relation1" _
            Or fld = "dl1" _
            Or fld = "dlstate1" _
            Or fld = "dlyear1" _
            Or fld = "ssn1" _
            Or fld = "fName2" _
            Or fld = "lName2" _
            Or fld = "dob2" _
            Or fld = "gender2" _
            Or fld = "married2" _
            Or fld = "relation2" _
            Or fld = "dl2" _
            Or fld = "dlstate2" _
            Or fld = "dlyear2" _
            Or fld = "ssn2" _
             Or fld = "fName3" _
            Or fld = "lName3" _
            Or fld = "dob3" _
            Or fld = "gender3" _
            Or fld = "married3" _
            Or fld = "relation3" _
            Or fld = "dl3" _
            Or fld = "dlstate3" _
            Or fld = "dlyear3" _
            Or fld = "ssn3" _
             Or fld = "fName4" _
            Or fld = "lName4" _
            Or fld = "dob4" _
            Or fld = "gender4" _
            Or fld = "married4" _
            Or fld = "relation4" _
            Or fld = "dl4" _
            Or fld = "dlstate4" _
            Or fld = "dlyear4" _
            Or fld = "ssn4" _
            Or fld = "bodily" _
            Or fld = "property" _
            Or fld = "medical" _
            Or fld = "pip" _
            Or fld = "unbi" _
            Or fld = "unpd" _
            Or fld = "vin1" _
            Or fld = "year1" _
            Or fld = "make1" _
            Or fld = "model1" _
            Or fld = "style1" _
            Or fld = "coll1" _
            Or fld = "comp1" _
            Or fld = "rent1" _
            Or fld = "tow1" _
             Or fld = "vin2" _
            Or fld = "year2" _
            Or fld = "make2" _
            Or fld = "model2" _
            Or fld = "style2" _
            Or fld = "coll2" _
            Or fld = "comp2" _
            Or fld = "rent2" _
            Or fld = "tow2" _
                         Or fld = "vin3" _
            Or fld = "year3" _
            Or fld = "make3" _
            Or fld = "model3" _
            Or fld = "style3" _
            Or fld = "coll3" _
            Or fld = "comp3" _
            Or fld = "rent3" _
            Or fld = "tow3" _
          Or fld = "vin4" _
            Or fld = "year4" _
            Or fld = "make4" _
            Or fld = "model4" _
            Or fld = "style4" _
            Or fld = "coll4" _
            Or fld = "comp4" _
            Or fld = "rent4" _
            Or fld = "tow4" _
            Or fld = "quoteStatus" _
            Or fld = "policyNum" _
            Or fld = "fileNum" _
            Or fld = "companyID" _
            Or fld = "agentID" _
            Or fld = "premium" _
            Or fld = "companyFee" _
            Or fld = "agencyFee" _
            Or fld = "agencyCommission" _
            Or fld = "agentCommission" _
            Or fld = "downPayment" _
            Or fld = "monthlyPayment" _
            Or fld = "polCanDate" _
            Or fld = "businessName" _
            Or fld = "uec" _
            Or fld = "DnPayType" _
            Or fld = "Coverage" _
            Or fld = "email" _
            Or fld = "sellDate" _
            Or fld = "clientEmail" _
            Or fld = "Assoc" _
            Or fld = "aaClientID" _
            Or fld = "AAcid" _
            Or fld = "AApid" _
            Or fld = "agencyID" _
            Or fld = "cellPhone" _
            Or fld = "otherPhone" _
            Or fld = "agentPaid" _
            Or fld = "MAddLine1" _
            Or fld = "MAddCity" _
            Or fld = "MAddSt" _
            Or fld = "MAddZip" _
            Or fld = "policyNum2" _
            Or fld = "Carrier1" _
            Or fld = "Carrier2" _
            Or fld = "pmtDueDay" _
            Or fld = "directDebit" _
            Or fld = "pmtType" _
            Or fld = "clientNote" _
            Or fld = "SearchName" _
            Or fld = "edited" _
            Or fld = "finCo" _
            Or fld = "dateCreated" _
            Or fld = "dateModified" _
            Or fld = "dateAccessed" _
            Or fld = "agentID2" _
            Or fld = "agentCommission2" _
            Or fld = "drExclude1" _
         Or fld = "drExclude2" _
          Or fld = "drExclude3" _
           Or fld = "drExclude4" _
            Or fld = "drSR22_1" _
         Or fld = "drSR22_2" _
          Or fld = "drSR22_3" _
                      Or fld = "drSR22_4" _
            Or fld = "ueprem" _
            Or fld = "ueCommAg1" _
          Or fld = "ueCommAg2" _
           Or fld = "agentPaid2" _
              Or fld = "AgencyCommissionRate" _
              Or fld = "DateDeleted" _
              Or fld = "Deleted" _
              Or fld = "DeletedBy" _
                       Or fld = "AgencyBuzzID" _
            Or fld = "AgencyBuzzPolicyID" _
            Or fld = "sysUTCDateCreated" _
            Or fld = "sysUTCDateModified" _
            Or fld = "NativeLanguage" _
            Or fld = "uimBI" _
            Or fld = "uimPD" _
            Or fld = "fname5" _
            Or fld = "lname5" _
            Or fld = "dob5" _
            Or fld = "gender5" _
            Or fld = "married5" _
            Or fld = "relation5" _
            Or fld = "dl5" _
            Or fld = "dlState5" _
            Or fld = "dlyear5" _
            Or fld = "ssn5" _
            Or fld = "drExclude5" _
            Or fld = "drSR22_5" _
            Or fld = "fname6" _
            Or fld = "lname6" _
            Or fld = "dob6" _
            Or fld = "gender6" _
            Or fld = "married6" _
            Or fld = "relation6" _
            Or fld = "dl6" _
            Or fld = "dlState6" _
            Or fld = "dlyear6" _
            Or fld = "ssn6" _
            Or fld = "drExclude6" _
            Or fld = "drSR22_6" _
             Or fld = "vin5" _
            Or fld = "year5" _
            Or fld = "make5" _
            Or fld = "model5" _
            Or fld = "style5" _
            Or fld = "coll5" _
            Or fld = "comp5" _
            Or fld = "rent5" _
            Or fld = "tow5" _
                                     Or fld = "vin6" _
                                     Or fld = "year6" _
                                     Or fld = "make6" _
                                     Or fld = "model6" _
                                     Or fld = "style6" _
                                     Or fld = "coll6" _
                                     Or fld = "comp6" _
                                     Or fld = "rent6" _
                                     Or fld = "tow6" _
            Or fld = "cellPhone1" _
             Or fld = "cellPhone2" _
             Or fld = "cellPhone3" _
             Or fld = "cellPhone4" _
             Or fld = "cellPhone5" _
             Or fld = "cellPhone6" _
            Or fld = "emailStatus" _
            Or fld = "Anniversary" _
            Or fld = "Occup1" _
            Or fld = "OccIndustry1" _
            Or fld = "EdLevel1" _
            Or fld = "Occup2" _
            Or fld = "OccIndustry2" _
            Or fld = "EdLevel2" _
            Or fld = "Occup3" _
            Or fld = "OccIndustry3" _
            Or fld = "EdLevel3" _
            Or fld = "Occup4" _
            Or fld = "OccIndustry4" _
            Or fld = "EdLevel4" _
            Or fld = "Occup5" _
            Or fld = "OccIndustry5" _
            Or fld = "EdLevel5" _
            Or fld = "Occup6" _
            Or fld = "OccIndustry6" _
            Or fld = "EdLevel6" _
            Then Return True
        ' Reached for any name not in the list, including an empty string or Nothing. Those values
        ' compare unequal to every literal, so they return False instead of raising an error.
        Return False


    End Function

    ''' <summary>
    ''' Names the kinds of policy transaction. Members take implicit values 0 to 3 in declared
    ''' order, so NewBusiness = 0 and Renewal = 3. Inserting or reordering members would renumber
    ''' any value stored or compared as an integer.
    ''' </summary>
    Private Enum Operation
        NewBusiness
        PolicyChange
        Cancellation
        Renewal
    End Enum

	''' <summary>
	''' Groups three related strings as one value type. Each field starts as Nothing until it is
	''' assigned, and copying the structure copies all three references.
	''' </summary>
	Private Structure SuppNames
		''' <summary>
		''' Held as a String, so any code comparing it must use the same spelling and casing that
		''' produced it.
		''' </summary>
		Dim TypeCode As String
		Dim Name As String
		Dim Number As String
	End Structure

	''' <summary>
	''' Gives names to integer positions, such as list columns or subitem indexes, from 0 to 12 in
	''' declared order. TransDate is 0, Transaction is 3, companyID is 10 and expDate is 12. Moving
	''' a member shifts every later value, so the order must stay in step with whatever these
	''' positions index.
	''' </summary>
	Private Enum lvIndex
		''' <summary>
		''' Position 0, the first slot.
		''' </summary>
		TransDate
		transID
		ClientID
		Transaction
		Client
		PolicyType
		PolicyNum
		Company
		''' <summary>
		''' Position 8. Notes and Detail sit next to each other, so inserting a member before them
		''' moves both.
		''' </summary>
		Notes
		Detail
		companyID
		''' <summary>
		''' Position 11. effDate and expDate are the last two values, 11 and 12, so adding a member
		''' after them does not renumber the earlier positions.
		''' </summary>
		effDate
		expDate
	End Enum
    End Class
