' Sends IManageable objects to the persistence web service to load, save, delete and purge them.
' Each method builds a service proxy and passes the auth token, ServerConfig as XML and the
' object's runtime type name. Save writes the returned record ID back onto the object. Load
' replaces the caller's reference, which the ByRef parameter makes visible to the caller.
Imports System.Xml.Serialization
Imports System.Security.Cryptography
Imports InsurancePro.IPServicesData
Imports InsurancePro.Setup
Imports InsurancePro.BusinessObjects.BusinessObjectExtension
Imports InsurancePro.IPServicesPersistence

Public Class DataManager

	''' <summary>
	''' Requires a RecordID of 1 or more. Only Supplemental is rebuilt from the returned XML; for
	''' any other type the XML is discarded and obj is left as passed.
	''' </summary>
	Public Shared Sub LoadObject(ByRef obj As IManageable)
		If obj.RecordID < 1 Then
			Throw New ArgumentException(String.Format("The object passed to LoadObject() must have a valid value for its RecordID property. Actual value: {0}", obj.RecordID))
		End If

		Dim ipService As Persistence = WebReferenceHelper.GetIPPersistenceAPI(modGlobal.IsTestOrDeveloperMachine)
		Dim xmlData As String = ipService.LoadObject(modGlobal.IPSERVICES_AUTH, ServerConfig.ToXML(), obj.GetType.Name, obj.RecordID)

		Select Case obj.GetType.Name
			Case GetType(BusinessObjects.Supplemental).Name : obj = CType(obj, BusinessObjects.Supplemental).FromXML(xmlData)
		End Select
	End Sub


	Public Shared Sub SaveObject(ByRef obj As IManageable)
		Dim ipService As Persistence = WebReferenceHelper.GetIPPersistenceAPI(modGlobal.IsTestOrDeveloperMachine)
		' The ID returned by the service is copied onto obj, so the object carries whatever record
		' ID the server assigned or kept.
		Dim newRecordID As Integer = ipService.SaveObject(modGlobal.IPSERVICES_AUTH, ServerConfig.ToXML(), obj.GetType.Name, obj.ToXML())
		obj.RecordID = newRecordID

	End Sub

	' Summary Objects
	Public Shared Sub SaveSummaryObject(ByRef obj As IManageable)
		Dim ipService As Persistence = WebReferenceHelper.GetIPPersistenceAPI(modGlobal.IsTestOrDeveloperMachine)
		Dim newRecordID As Integer = ipService.SaveObject(modGlobal.IPSERVICES_AUTH, ServerConfig.ToXML(), obj.GetType.Name, obj.ToXML())
		obj.RecordID = newRecordID

	End Sub

	Public Shared Sub DeleteObject(ByRef obj As IManageable)
		If obj.RecordID < 1 Then
			Throw New ArgumentException(String.Format("The object passed to DeleteObject() must have a valid value for its RecordID property. Actual value: {0}", obj.RecordID))
		End If
		' Deleted and DeletedBy are set before ToXML so that the serialized copy carries them; obj
		' keeps these changes even if the service call then throws.
		obj.DeletedBy = modGlobal.currentLogin.RecordID
		obj.Deleted = True

		Dim ipService As Persistence = WebReferenceHelper.GetIPPersistenceAPI(modGlobal.IsTestOrDeveloperMachine)
		Dim impactedRecords As Integer = ipService.DeleteObject(modGlobal.IPSERVICES_AUTH, ServerConfig.ToXML(), obj.GetType.Name, obj.ToXML())
	End Sub

	<Obsolete()>
	Public Shared Sub PurgeObject(ByRef obj As IManageable)
		If obj.RecordID < 1 Then
			Throw New ArgumentException(String.Format("The object passed to PurgeObject() must have a valid value for its RecordID property. Actual value: {0}", obj.RecordID))
		End If

		Dim ipService As Persistence = WebReferenceHelper.GetIPPersistenceAPI(modGlobal.IsTestOrDeveloperMachine)
		Dim impactedRecords As Integer = ipService.PurgeObject(modGlobal.IPSERVICES_AUTH, ServerConfig.ToXML(), obj.GetType.Name, obj.ToXML())
	End Sub
End Class
