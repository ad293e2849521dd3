' Builds a list of prefill objects, each a display name plus "Tag,Value" strings, from a
' policyholder's policy. GetPrefillobjects stores the system's server and database name in shared
' fields, loads the policyholder and passes it to LoadPrefills. LoadPrefills picks an auto, home
' or commercial loader by normalized policy type and then appends insurer NAIC entries read from
' the database named by those shared fields. Because the NAIC lookup reads the shared fields,
' calling LoadPrefills directly uses whatever server and database the last GetPrefillobjects call
' set, and concurrent calls share them.
Imports System.Data
Imports System.Data.SqlClient
Imports IPCoreLib

Imports Microsoft.ApplicationBlocks.Data

Public Class PrefillObjectsLoader
       ''' <summary>
       ''' Set by GetPrefillobjects and read by LoadNAICPrefillObjects to build its connection
       ''' string; this field and strDBName are shared by every caller.
       ''' </summary>
       Public Shared strServer As String = String.Empty
       Public Shared strDBName As String = String.Empty
	''' <summary>
	''' Get the global policyholder object for final processing
	''' </summary>
	''' <param name="ipsys"></param>
	''' <param name="iClientID"></param>
	''' <remarks></remarks>
       Public Shared Function GetPrefillobjects(ByVal ipsys As IPSystem, ByVal iClientID As Integer) As List(Of wsPrefillObject)

		Dim PH As Policyholder
		strServer = ipsys.DatabaseServer
		strDBName = ipsys.DatabaseName
		' Fails before any loading when either value is missing, since the NAIC lookup later needs
		' both.
		If String.IsNullOrEmpty(strServer) OrElse String.IsNullOrEmpty(strDBName) Then
			Throw New Exception("Insufficient connectivity data supplied.")
		End If

		PH = PolicyholderSqlDbPersistence.LoadPolicyHolder(ipsys, iClientID, False)
		Return LoadPrefills(PH)

	End Function

	''' <summary>
	''' Returns a list of objects for prefill
	'''	Each container object represents a collection of fields
	''' </summary>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Shared Function LoadPrefills(ByVal PH As Policyholder) As List(Of wsPrefillObject)
		Dim prefillObjects As New List(Of wsPrefillObject)
		' Case and spaces are ignored, so "Personal Auto" becomes PERSONALAUTO and takes the auto
		' branch; a type matching no case gets only the NAIC objects.
		Select Case PH.PolicyType.ToUpper.Replace(" ", String.Empty)

			Case "AU", "AUTO", "PAUTO", "PERSONALAUTO", "MOTORCYCLE"
				LoadAutoPrefills(prefillObjects, PH)

			Case "HO", "HOME", "HOMEOWNER", "HOMEOWNERS"
				LoadHomePrefills(prefillObjects, PH)

               ' Every code listed here leads to the same loader, which adds both a general
               ' liability and a commercial auto object.
               Case "CO", "COMM", "CAUTO", "COMAUTO", "COMMAUTO", "COMMERCIAL", "COMMERCIALAUTO", "GL", "CGL", "GENLIAB", "COMGENLIAB", "COMMGENLIAB", "GENERALLIABILITY", "COMMERCIALGENERALLIABILITY"
				LoadCommPrefills(prefillObjects, PH)

		End Select
		LoadNAICPrefillObjects(prefillObjects, PH)

		' Returns Nothing rather than an empty list when nothing was added, so callers must test
		' for Nothing.
		If prefillObjects.Count > 0 Then
			Return prefillObjects
		End If
           Return Nothing
	End Function

	''' <summary>
	''' Load Auto Prefill Objects
	''' </summary>
	''' <param name="lstPreFillObjects"></param>
	''' <param name="PH"></param>
	''' <remarks></remarks>
	Private Shared Sub LoadAutoPrefills(ByRef lstPreFillObjects As List(Of wsPrefillObject), ByVal PH As Policyholder)

		' The cast relies on this loader being reached only for auto policy types; each vehicle,
		' each driver and the named insured becomes its own prefill object.
		Dim pol As AUPolicy = DirectCast(PH.Policy, AUPolicy)

		' Vehicle ID
		Dim preFillObject As wsPrefillObject
		For i As Int16 = 0 To pol.Cars.Count - 1
			preFillObject = New wsPrefillObject
			preFillObject.ID = System.Guid.NewGuid.ToString
			preFillObject.Acordtaglist = New List(Of String)
               ' A car with year 2015, make M and model N is named "2015 M N"; each tag joins the
               ' tag name and value with a comma, such as "Vehicle_ModelYear,2015".
               preFillObject.Name = pol.Cars(i).Year.ToString + " " + pol.Cars(i).Make + " " + pol.Cars(i).Model
			preFillObject.Acordtaglist.Add("Vehicle_VINIdentifier," + pol.Cars(i).VIN)
			preFillObject.Acordtaglist.Add("Vehicle_ManufacturersName," + pol.Cars(i).Make)
			preFillObject.Acordtaglist.Add("Vehicle_ModelName," + pol.Cars(i).Model)
			preFillObject.Acordtaglist.Add("Vehicle_ModelYear," + pol.Cars(i).Year.ToString)
			lstPreFillObjects.Add(preFillObject)
		Next

		' Drivers
		For i As Int16 = 0 To pol.Drivers.Count - 1
			preFillObject = New wsPrefillObject
			preFillObject.ID = System.Guid.NewGuid.ToString
			preFillObject.Acordtaglist = New List(Of String)

			preFillObject.Name = DirectCast(pol.Drivers(i), Person).FullName.Trim

			preFillObject.Acordtaglist.Add("Driver_GivenName," + pol.Drivers(i).FirstName.Trim) ' Return Person Object First Name
               preFillObject.Acordtaglist.Add("Driver_Surname," + pol.Drivers(i).LastName.Trim) ' Return Person Object Last Name

			' Gender, marital status and relationship are cut to their first character, so Sex
			' "Male" gives "Driver_GenderCode,M"; marital or relation values that are blank after
			' trimming give a tag with nothing after the comma.
			preFillObject.Acordtaglist.Add("Driver_GenderCode," + pol.Drivers(i).Sex.Substring(0, 1)) ' Return Person Object Sex to Gender
			If pol.Drivers(i).Marital.Trim.Length > 0 Then
				preFillObject.Acordtaglist.Add("Driver_MaritalStatusCode," + pol.Drivers(i).Marital.Substring(0, 1)) ' Return Person Object Marital Status
			Else
				preFillObject.Acordtaglist.Add("Driver_MaritalStatusCode," + String.Empty)
			End If
			If pol.Drivers(i).Relation.Trim.Length > 0 Then
				preFillObject.Acordtaglist.Add("Driver_RelationshipCode," + pol.Drivers(i).Relation.Substring(0, 1)) '' Return Person Object Relation
			Else
				preFillObject.Acordtaglist.Add("Driver_RelationshipCode," + String.Empty) '' Return Person Object Relation
			End If
			' The birth date uses the current culture's short date format, and the tax identifier
			' tag always carries an empty value.
			preFillObject.Acordtaglist.Add("Driver_BirthDate," + pol.Drivers(i).DOB.ToShortDateString) '' Return Person Object DOB
               preFillObject.Acordtaglist.Add("Driver_TaxIdentifier," + String.Empty)
			preFillObject.Acordtaglist.Add("Driver_LicenseNumberIdentifier," + pol.Drivers(i).DrvLicenseNumber) '' Return Person Object DLNumber
               preFillObject.Acordtaglist.Add("Driver_LicensedStateOrProvinceCode," + pol.Drivers(i).StateLicensed)
			lstPreFillObjects.Add(preFillObject)
		Next

		' Named Insured
		preFillObject = New wsPrefillObject
           preFillObject.ID = System.Guid.NewGuid.ToString
		preFillObject.Acordtaglist = New List(Of String)

		' The display name is trimmed but the full name written into the tag is not.
		preFillObject.Name = pol.Insured.FullName.Trim

           preFillObject.Acordtaglist.Add("NamedInsured_FullName," + pol.Insured.FullName)
		preFillObject.Acordtaglist.Add("NamedInsured_MailingAddress_LineOne," + pol.Insured.Address1)
           preFillObject.Acordtaglist.Add("NamedInsured_MailingAddress_LineTwo," + pol.Insured.Address2)
           preFillObject.Acordtaglist.Add("NamedInsured_MailingAddress_CityName," + pol.Insured.City)
           preFillObject.Acordtaglist.Add("NamedInsured_MailingAddress_StateOrProvinceCode," + pol.Insured.State)
           preFillObject.Acordtaglist.Add("NamedInsured_MailingAddress_PostalCode," + pol.Insured.ZipCode)

		lstPreFillObjects.Add(preFillObject)
	End Sub

	''' <summary>
	''' Load Home Prefill objects
	''' </summary>
	''' <param name="lstPreFillObjects"></param>
	''' <param name="PH"></param>
	''' <remarks></remarks>
	Private Shared Sub LoadHomePrefills(ByRef lstPreFillObjects As List(Of wsPrefillObject), ByVal PH As Policyholder)

		Dim pol As HOPolicy = DirectCast(PH.Policy, HOPolicy)

		' Named Insured

		Dim preFillObject As wsPrefillObject
		preFillObject = New wsPrefillObject
		preFillObject.ID = System.Guid.NewGuid.ToString
		preFillObject.Acordtaglist = New List(Of String)

		' Home policies produce only the named insured object, with the same address tags as the
		' auto loader but an untrimmed display name.
		preFillObject.Name = pol.Insured.FullName
		preFillObject.Acordtaglist.Add("NamedInsured_FullName," + pol.Insured.FullName)
           preFillObject.Acordtaglist.Add("NamedInsured_MailingAddress_LineOne," + pol.Insured.Address1)
           preFillObject.Acordtaglist.Add("NamedInsured_MailingAddress_LineTwo," + pol.Insured.Address2)
           preFillObject.Acordtaglist.Add("NamedInsured_MailingAddress_CityName," + pol.Insured.City)
           preFillObject.Acordtaglist.Add("NamedInsured_MailingAddress_StateOrProvinceCode," + pol.Insured.State)
           preFillObject.Acordtaglist.Add("NamedInsured_MailingAddress_PostalCode," + pol.Insured.ZipCode)
		lstPreFillObjects.Add(preFillObject)
	End Sub

	''' <summary>
	''' Load Commercial Prefill objects
	''' </summary>
	''' <param name="lstPreFillObjects"></param>
	''' <param name="PH"></param>
	''' <remarks></remarks>
	Private Shared Sub LoadCommPrefills(ByRef lstPreFillObjects As List(Of wsPrefillObject), ByVal PH As Policyholder)
		Dim preFillObject As wsPrefillObject
		' General Liability
		preFillObject = New wsPrefillObject
		preFillObject.ID = Guid.NewGuid.ToString
		preFillObject.Acordtaglist = New List(Of String)
		preFillObject.Name = "General Liability Policy"
		' Both commercial objects take the same policy number and policy dates; only the tag
		' prefix and display name differ.
		preFillObject.Acordtaglist.Add("Policy_GeneralLiability_PolicyNumberIdentifier," + PH.PolicyNumber)
		preFillObject.Acordtaglist.Add("Policy_GeneralLiability_EffectiveDate," + PH.Policy.EffectiveDate.ToShortDateString)
		preFillObject.Acordtaglist.Add("Policy_GeneralLiability_ExpirationDate," + PH.Policy.ExpirationDate.ToShortDateString)
		lstPreFillObjects.Add(preFillObject)

		' Commercial Vehicle
		preFillObject = New wsPrefillObject
		preFillObject.ID = Guid.NewGuid.ToString
		preFillObject.Acordtaglist = New List(Of String)
		preFillObject.Name = "Commercial Auto Policy"
		preFillObject.Acordtaglist.Add("Policy_AutomobileLiability_PolicyNumberIdentifier," + PH.PolicyNumber)
		preFillObject.Acordtaglist.Add("Policy_AutomobileLiability_EffectiveDate," + PH.Policy.EffectiveDate.ToShortDateString)
		preFillObject.Acordtaglist.Add("Policy_AutomobileLiability_ExpirationDate," + PH.Policy.ExpirationDate.ToShortDateString)
		lstPreFillObjects.Add(preFillObject)
	End Sub

	Private Shared Sub LoadNAICPrefillObjects(ByRef lstPreFillObjects As List(Of wsPrefillObject), ByVal PH As Policyholder)
		Try
               ' Looks up insurer codes for the policyholder's company in the database named by
               ' the shared fields, skipping rows whose NAIC is empty.
               Using dReader As SqlDataReader = SqlHelper.ExecuteReader(Globals.CreateDBConnectionStringIP(strServer, strDBName), CommandType.Text, "Select NAIC,Name from dbo.NAICcodes with (nolock) where companyID = @companyID and NAIC <> ''", New SqlParameter("companyID", PH.CompanyLinkID))
				' Insurer
				Dim preFillObject As wsPrefillObject
				If dReader.HasRows Then
					While dReader.Read()
						preFillObject = New wsPrefillObject
						preFillObject.ID = Guid.NewGuid.ToString
						preFillObject.Acordtaglist = New List(Of String)
						' A row with Name "Mutual " and NAIC "12345" gets the name "Mutual 12345";
						' the tag value keeps the NAIC as stored, untrimmed.
						preFillObject.Name = dReader("Name").ToString().Trim() + " " + dReader("NAIC").ToString().Trim()
						preFillObject.Acordtaglist.Add("Insurer_NAICCode," + dReader("NAIC"))
						lstPreFillObjects.Add(preFillObject)
					End While
				End If
			End Using
           Catch ex As Exception
               ' An error in the lookup is caught and not rethrown, so the caller still gets the
               ' objects added before the failure.
               Dim message As String = ex.Message.ToString()
           End Try
	End Sub
End Class
