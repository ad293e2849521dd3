' Assembles a bridge package for one policy by loading its policy holder, then the company, agent
' and agency fees that holder links to.
Imports SqlHelper
Public Class IpToTrBridgeObjectPackageSqlDbPersistence
    Public Shared Function Load(SystemConfig As IPSystem, policyID As Integer) As IpToTrBridgeObjectPackage
        Dim rval As New IpToTrBridgeObjectPackage
        ' The holder must load first, because every later lookup uses its link IDs.
        rval.policyHolder = PolicyHolderSqlDbPersistence.LoadPolicyHolder(SystemConfig, policyID, False)
        rval.company = CompanySqlDbPersistence.Load(SystemConfig, rval.policyHolder.CompanyLinkID)
        rval.agent = AgentSqlDbPersistence.Load(SystemConfig, rval.policyHolder.AgentLinkID)
        rval.fees.AddRange(AgencyFeeSqlDbPersistence.LoadForPolicy(SystemConfig, rval.policyHolder.RecordID))
        Return rval
    End Function
End Class
