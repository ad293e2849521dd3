' Builds a renewal of an existing policy holder as a separate, unsaved copy whose term starts
' where the old one ended. RenewPolicy copies the holder and gives it new dates and a premium
' carried over from the old policy. It then resets the record IDs and sets up fresh commissions.
' Agency and agent commission amounts come from the CommPer table, cached companies and cached
' agents. ChangePolicyType takes a holder and a new type name and hands the holder back.
Imports SqlHelper
Imports System.Data.SqlClient
Module modPolicyModifier
    Public Function RenewPolicy(ByRef m_PolicyHolder As PolicyHolder) As PolicyHolder
        Try
            ' ph starts as a holder loaded for ID -1 with the same policy type, then is replaced
            ' by a copy of the given holder when one is passed.
            Dim ph As New PolicyHolder(-1, m_PolicyHolder.PolicyType), op As New ObjectSqlDbPersistence(ph, CurrentIPSystem())
            op.LoadObject()
            If Not m_PolicyHolder Is Nothing Then
                ph = m_PolicyHolder.Copy()
            End If
            Dim m As Integer
            Dim premium As Double

            ' Term length in whole months, reused so the renewal keeps the same span; a 12-month
            ' policy renews for 12 months starting on the old expiration date.
            m = DateDiff(DateInterval.Month, m_PolicyHolder.Policy.EffectiveDate, m_PolicyHolder.Policy.ExpirationDate)


            ph.Policy.DateCreated = LocalTime()
            ph.Policy.EffectiveDate = m_PolicyHolder.Policy.ExpirationDate
            ph.Policy.ExpirationDate = DateAdd(DateInterval.Month, m, ph.Policy.EffectiveDate)
            ph.DateSold = LocalTime()
            ' Keeps renewals chained to the first insured record: a holder that is already a
            ' renewal passes its link on, otherwise the old holder's own ID becomes the link.
            If m_PolicyHolder.Policy.InsuredLinkID > 0 Then
                ph.Policy.InsuredLinkID = m_PolicyHolder.Policy.InsuredLinkID
            Else
                ph.Policy.InsuredLinkID = m_PolicyHolder.RecordID
            End If
            ' Record IDs are reset to -1, the same value used for the fresh holder above, so the
            ' copy no longer carries the old IDs.
            ph.Policy.RecordID = -1
            ph.RecordID = -1
            ph.Policy.QuoteStatus = "Renewal"
            ph.CompanyLinkID = m_PolicyHolder.CompanyLinkID
            ph.Policy.PolicyTerm = m_PolicyHolder.Policy.PolicyTerm
            ph.AgentLinkID = currentLogin.RecordID
            ph.AgentLinkID2 = m_PolicyHolder.AgentLinkID2

            premium = 0
            ' Only a positive net endorsement change is added, so an initial premium of 1200 with
            ' net changes of +150 renews at 1350, while net changes of -100 leave it at 1200.
            If Not IsDBNull(m_PolicyHolder.Policy.InitialPremium) Then premium = m_PolicyHolder.Policy.InitialPremium
            If m_PolicyHolder.Policy.Endorsements.Count > 0 And m_PolicyHolder.Policy.Endorsements.NetPremiumChanges > 0 Then
                premium += m_PolicyHolder.Policy.Endorsements.NetPremiumChanges
            End If
            ph.Policy.InitialPremium = premium
            ph.Policy.Endorsements.Items.Clear()

            ' Custom field IDs are reset in the same way as the policy and holder IDs.
            For Each cc As CustomField In ph.CustomFields
                cc.RecordID = -1
            Next
            ph.Policy.Commissions = New Commissions

            ph.Policy.Commissions.AgencyCommissions.Clear()
            ph.Policy.Commissions.AgentCommissions.Clear()
            If Not UserOptions.CommissionBasedonAgencyFee Then

                Dim Comp As Company = gCache.Companies.GetCompany(ph.CompanyLinkID), m_commPer As String = String.Empty
                If Not Comp Is Nothing Then

                    ' Looks up the renewal percentage for the company and a policy type matched
                    ' with LIKE; only the first row returned is read.
                    Dim dr As SqlDataReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, _
                                "SELECT renewPercent AS CommRate FROM CommPer WITH (NOLOCK) WHERE CompanyID = @coid AND [Type] LIKE @polType", _
                                    New SqlParameter("coid", m_PolicyHolder.CompanyLinkID), New SqlParameter("poltype", m_PolicyHolder.PolicyType))

                    If dr.HasRows Then
                        dr.Read()
                        If Not IsDBNull(dr("CommRate")) Then m_commPer = dr("CommRate").ToString
                    End If

                    ' The rate is only overwritten when the lookup gave a numeric value, and the
                    ' company's percentage is the fallback when the resulting rate is zero or
                    ' less.
                    If Not String.IsNullOrEmpty(m_commPer) And IsNumeric(m_commPer) Then ph.Policy.AgencyCommissionRate = DataConvert.ToDouble(m_commPer, 0)

                    If ph.Policy.AgencyCommissionRate <= 0 Then
                        ph.Policy.AgencyCommissionRate = Comp.commissionPercent
                    End If

                    If Comp.CommissionPaidMonthly Then
                        ph.AgencyCommission = CalculateCommissionFromDownPayment(ph, ph.Policy.AgencyCommissionRate)
                    Else
                        ph.AgencyCommission = CalculateCommission(ph, ph.Policy.EffectiveDate, ph.Policy.ExpirationDate, ph.Policy.AgencyCommissionRate, premium, True, #1/1/1900#)
                    End If


                    ' The initial agency commission must be added before agent commissions are
                    ' computed, because agent percentages are applied to its amount.
                    ph.Policy.Commissions.AddNewInitialAgencyCommission(ph, gCache.Companies.GetCompany(ph.CompanyLinkID))

                    Dim agent = gCache.Agents.GetAgentByID(ph.AgentLinkID), agent2 = gCache.Agents.GetAgentByID(ph.AgentLinkID2)

                    If agent IsNot Nothing Then

                        If agent.FlatFee > 0 Then
                            ph.AgentCommission = agent.FlatFee
                        Else
                            If ph.Policy.Commissions.InitialAgencyCommission IsNot Nothing Then
                                ' Agent share is the initial agency commission times the agent's
                                ' percentage, so 200 with a percentage of 0.1 gives 20; a positive
                                ' flat fee takes precedence.
                                ph.AgentCommission = ph.Policy.Commissions.InitialAgencyCommission.Commission * agent.CommissionPercent
                            End If
                        End If

                    End If

                    If agent2 IsNot Nothing Then

                        If agent2.FlatFee > 0 Then
                            ph.AgentCommission2 = agent2.FlatFee
                        Else

                            If ph.Policy.Commissions.InitialAgencyCommission IsNot Nothing Then
                                ph.AgentCommission2 = ph.Policy.Commissions.InitialAgencyCommission.Commission * agent2.CommissionPercent
                            End If
                        End If

                    End If

                    ' Runs after both agent amounts are set, so the agent commission entries
                    ' reflect them.
                    ph.Policy.Commissions.AddOrUpdateInitialAgentCommissions(ph)

                End If

                ' Cleared only when commissions are not based on the agency fee.
                ph.Policy.AgencyBuzzPolicyID = 0

            End If

            Return ph

        Catch ex As Exception

            ' Rethrows with the original stack trace intact.
            Throw

        End Try

    End Function
    Public Function ChangePolicyType(ByRef m_PolicyHolder As PolicyHolder, ByVal m_NewType As String) As PolicyHolder
        Select Case m_PolicyHolder.PolicyType.ToUpper
            Case "AUTO"

            Case "HOME OWNER"


        End Select
        ' Returns the same object it received; no branch of the Select changes it.
        Return m_PolicyHolder
    End Function
End Module
