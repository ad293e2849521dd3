''' <summary>
''' Hands out the web-service proxies, each pointed at the address its My.Settings entry holds.
''' Test and developer machines (the flag callers pass) read the same entries: the settings point at
''' the service host configured for this machine.
''' </summary>
Public Module WebReferenceHelper

    Private Function Configure(Of T As System.Web.Services.Protocols.SoapHttpClientProtocol)(ByVal api As T, ByVal url As String) As T
        api.Url = url
        Return api
    End Function

    Public Function GetIPDataAPI(ByVal isTestOrDeveloperMachine As Boolean) As IPServicesData.Data
        Return Configure(New IPServicesData.Data(), My.Settings.InsurancePro_IPServicesData_Data)
    End Function

    Public Function GetIPUserCheckAPI(ByVal isTestOrDeveloperMachine As Boolean) As IPServicesUserCheck.UserCheck
        Return Configure(New IPServicesUserCheck.UserCheck(), My.Settings.InsurancePro_IPServicesUserCheck_UserCheck)
    End Function

    Public Function GetIPPersistenceAPI(ByVal isTestOrDeveloperMachine As Boolean) As IPServicesPersistence.Persistence
        Return Configure(New IPServicesPersistence.Persistence(), My.Settings.InsurancePro_IPServicesPersistence_Persistence)
    End Function

    Public Function GetIPAPI(ByVal isTestOrDeveloperMachine As Boolean) As IP_API.IP_API
        Return Configure(New IP_API.IP_API(), My.Settings.InsurancePro_IP_API_IP_API)
    End Function

    Public Function GetIPIntegrationAPI(ByVal isTestOrDeveloperMachine As Boolean) As IPIntegration.Integration
        Return Configure(New IPIntegration.Integration(), My.Settings.InsurancePro_IPIntegration_Integration)
    End Function

    Public Function GetIPInstallAPI(ByVal isTestOrDeveloperMachine As Boolean) As IPServicesInstallConfig.IPConfiguration
        Return Configure(New IPServicesInstallConfig.IPConfiguration(), My.Settings.InsurancePro_iptws2k31_IPConfiguration)
    End Function

    Public Function GetVersionCheckApi(ByVal isTestOrDeveloperMachine As Boolean) As IPServicesVersionCheck.VersionCheck
        Return Configure(New IPServicesVersionCheck.VersionCheck(), My.Settings.InsurancePro_IPServicesVersionCheck_VersionCheck)
    End Function

    Public Function GetEmailAccountsApi(ByVal isTestOrDeveloperMachine As Boolean) As IPServicesEmailAccounts.EmailAccounts
        Return Configure(New IPServicesEmailAccounts.EmailAccounts(), My.Settings.InsurancePro_IPServicesEmailAccounts_EmailAccounts)
    End Function

    Public Function GetIPReportErrorAPI(ByVal isTestOrDeveloperMachine As Boolean) As IPServicesReportError.ReportError
        Return Configure(New IPServicesReportError.ReportError(), My.Settings.InsurancePro_IPServicesReportError_ReportError)
    End Function

    Public Function GetALFAudit(ByVal isTestOrDeveloperMachine As Boolean) As ALFAudit.ALFService
        Return Configure(New ALFAudit.ALFService(), My.Settings.InsurancePro_ALFAudit_ALFService)
    End Function

    Public Function GetAgencyBuzzApi(ByVal isTestOrDeveloperMachine As Boolean) As AgencyBuzzBridge.api26
        Return Configure(New AgencyBuzzBridge.api26(), My.Settings.InsurancePro_AgencyBuzzBridge_api22)
    End Function

    ''' <summary>
    ''' Sends a comparative rater's file to the IP API, which reads it into this agency's database
    ''' (the one Setup.AccountInfo.UniqueID names) and answers with a result table.
    ''' </summary>
    Public Function BridgePolicyToInsurancePro(ByVal api As IP_API.IP_API, ByVal userName As String, ByVal password As String, ByVal contents As String) As DataTable
        Return api.fn_InsertContactAnyFormat(IPAPI_AUTH.ToString(), Setup.AccountInfo.UniqueID.ToString(), userName, password, contents)
    End Function

    ''' <summary>
    ''' Starts sending a policy to VelsaRio; the answer comes through api.fn_BridgePolicyToVelsaRioCompleted.
    ''' </summary>
    Public Sub BridgePolicyToVelsaRioAsync(ByVal api As IP_API.IP_API, ByVal userName As String, ByVal password As String, ByVal policyID As Integer, ByVal velsaRioUserID As String)
        api.fn_BridgePolicyToVelsaRioAsync(IPAPI_AUTH.ToString(), Setup.AccountInfo.UniqueID.ToString(), userName, password, policyID, velsaRioUserID)
    End Sub
End Module
