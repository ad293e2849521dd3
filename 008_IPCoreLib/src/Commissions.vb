Imports System.Data.SqlClient
Imports SqlHelper
Imports System.Xml.Serialization
''' <summary>
''' Represents a collection of Commission objects.
''' </summary>
''' <remarks></remarks>
<Serializable()> _
<XmlRoot("Commissions")> _
Public Class Commissions
    Implements ICloneable

    ''' <summary>
    ''' AgencyCommissions list
    ''' </summary>
    ''' <remarks></remarks>
    Private _AgencyCommissions As List(Of Commission)
    ''' <summary>
    ''' AgentCommissions list
    ''' </summary>
    ''' <remarks></remarks>
    Private _AgentCommissions As List(Of Commission)
    ''' <summary>
    ''' Initial Agent Commission
    ''' </summary>
    ''' <remarks></remarks>
    Private _InitialAgentCommission As List(Of Commission) = Nothing

    ''' <summary>
    ''' Gets or sets the Agency commissions. 
    ''' </summary>
    ''' <remarks></remarks>
    Public Property AgencyCommissions() As List(Of Commission)
        Get
            Return _AgencyCommissions
        End Get
        Set(ByVal Value As List(Of Commission))
            _AgencyCommissions = Value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the Agent commissions
    ''' </summary>
    ''' <remarks></remarks>
    Public Property AgentCommissions() As List(Of Commission)
        Get
            Return _AgentCommissions
        End Get
        Set(ByVal Value As List(Of Commission))
            _AgentCommissions = Value
        End Set
    End Property

    ''' <summary>
    ''' Commissions applied to Agent for New Business
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property InitialAgentCommission() As List(Of Commission)
        Get
            ' The same list instance is cleared and refilled on every read. A list returned
            ' earlier therefore changes under its holder, and it must not be enumerated while this
            ' property is read again. This throws if AgentCommissions is Nothing.
            If Not _InitialAgentCommission Is Nothing Then
                _InitialAgentCommission.Clear()
            Else
                _InitialAgentCommission = New List(Of Commission)
            End If

            For Each com As Commission In AgentCommissions
                If com.IsInitialCommission Then
                    _InitialAgentCommission.Add(com)
                End If
            Next

            Return _InitialAgentCommission
        End Get
    End Property

    ''' <summary>
    ''' Commission applied to Agency for New Business
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private _InitialAgencyCommission As Commission
    Public ReadOnly Property InitialAgencyCommission() As Commission
        Get
            ' Once a commission is found it is cached, and later list changes are not seen. While
            ' none is found, every read rescans AgencyCommissions.
            If _InitialAgencyCommission Is Nothing Then
                _InitialAgencyCommission = (From com As Commission In AgencyCommissions Where com.IsInitialCommission = True).FirstOrDefault
            End If
            Return _InitialAgencyCommission
        End Get
    End Property

    ''' <summary>
    ''' The system config object
    ''' </summary>
    ''' <remarks></remarks>
    Private _SystemConfig As IPSystem
    ''' <summary>
    ''' Gets or sets the system config object
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property SystemConfig() As IPSystem
        Get
            Return _SystemConfig
        End Get
        Set(value As IPSystem)
            _SystemConfig = value
        End Set
    End Property

    ''' <summary>
    ''' Clone the object
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Clone() As Object Implements ICloneable.Clone
        ' The clone is shallow and shares both lists, the cached initial commissions and
        ' SystemConfig with the original, so adding to one adds to the other.
        Return Me.MemberwiseClone()
    End Function

    ''' <summary>
    ''' The specific types of commission Entities
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum NewCommissionIDType
        'The policy ID
        PolicyID
        'The endorsement ID
        EndorsementID
    End Enum

    ''' <summary>
    ''' Default constructor
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        Init()
    End Sub

    ''' <summary>
    ''' Create a new collection and populate the collection with instances
    ''' of the type <see cref="Commission" />
    ''' </summary>
    ''' <param name="coms">The Commission objects to place into this
    ''' collection</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal coms() As Commission)
        Init()

        For Each com As Commission In coms
            ' Only AgentID > 0 marks an agent commission, so records with 0 or -1 go to the agency
            ' list. If several agency records are initial, the last one in the array becomes the
            ' cached initial agency commission.
            If com.AgentID > 0 Then
                AgentCommissions.Add(com)
            Else
                AgencyCommissions.Add(com)
                If com.IsInitialCommission = True Then
                    _InitialAgencyCommission = com
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Initilizes the collection
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Init()
        Me.AgencyCommissions = New List(Of Commission)
        Me.AgentCommissions = New List(Of Commission)
        ' Resetting both caches keeps them from returning records that are not in the new lists.
        _InitialAgencyCommission = Nothing
        _InitialAgentCommission = Nothing
    End Sub

    ''' <summary>
    ''' Returns the total Agency commissions for this instance
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function AgencyCommissionTotal() As Double
        AgencyCommissionTotal = 0.0
        Dim c As Commission
        For Each c In Me.AgencyCommissions
            AgencyCommissionTotal += c.Commission
        Next
    End Function

    ''' <summary>
    ''' Returns the total Agent commissions for this instance
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function AgentCommissionTotal(ByVal AgentID As Integer) As Double
        AgentCommissionTotal = 0.0
        For Each com As Commission In Me.AgentCommissions
            If com.AgentID = AgentID Then
                AgentCommissionTotal += com.Commission
            End If
        Next
    End Function

    ''' <summary>
    ''' Gets a company specific commission percent, if not found (default) then
    ''' nothing is returned.
    ''' </summary>
    ''' <param name="companyID"></param>
    ''' <param name="IsRenewal"></param>
    ''' <param name="policyType"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CompanySpecificCommission(ByVal companyID As Integer, ByVal IsRenewal As Boolean, ByVal policyType As String) As Double
        Dim sResult As String = "0"
        ' The column depends on IsRenewal, and the type is matched with LIKE, so wildcards in
        ' policyType take effect.
        Dim sSQLStr As String = String.Format("SELECT {0} FROM CommPer WITH (NOLOCK) WHERE CompanyID = @coid AND [Type] LIKE @poltype", IIf(IsRenewal, "renewPercent", "newPercent"))

        ' Every failure, including an unset SystemConfig, is caught here and leaves sResult at
        ' "0", so the caller falls back to the company default rate.
        Try
            sResult = SqlHelper.ExecuteScalar(CreateDBConnectionStringIP(Me.SystemConfig.DatabaseServer, Me.SystemConfig.DatabaseName), CommandType.Text, sSQLStr, _
                New SqlParameter("coid", companyID), _
                New SqlParameter("poltype", policyType))
        Catch err As Exception
            'eat the exception
        Finally

        End Try

        'get our value
        Return DataConvert.ToDouble(sResult, 0.0)
    End Function

    ''' <summary>
    ''' Adds a new Agency commission for New business for this commission collection
    ''' </summary>
    ''' <param name="ph">The PolicyHolder object to create the commission from</param>
    ''' <param name="co">The Commission object</param>
    ''' <remarks></remarks>
    Public Sub AddNewInitialAgencyCommission(ByVal ph As PolicyHolder, ByVal co As Company)
        'we can't issue commission unless there is a company entity
        If Not co Is Nothing Then
            Dim c As Commission = CreateInitialAgencyCommission(ph, co)
            If Not co Is Nothing Then
                ' Order matters. Premium starts as the initial premium, monthly payment then
                ' replaces it with the down payment, and only after that is the company fee
                ' removed. Example: down payment 200, fee 25, no commission on fees and rate 0.15
                ' give (200 - 25) * 0.15 = 26.25.
                If co.CommissionPaidMonthly Then
                    c.Premium = ph.DownPayment
                End If

                If co.CollectCommOnFees = 0 Then
                    c.Premium -= ph.CompanyFee
                End If

                'Check for new or renewal commission percentage
                Dim commissionRate = CompanySpecificCommission(co.companyID, ph.Policy.QuoteStatus.ToUpper = "RENEWAL", ph.PolicyType)

                'If there was no company specific commission then use the default commission
                'configured for the company
                If commissionRate = 0.0 Then commissionRate = co.commissionPercent

                ' A table rate of exactly 0 counts as not configured and is replaced by
                ' co.commissionPercent. ph.AgencyCommission, set below, becomes the premium for
                ' agent commissions, so this must run before AddNewInitialAgentsCommission.
                c.Commission = c.Premium * commissionRate

                'Set the agency commission to the policy record (for record management)
                ph.Policy.AgencyCommissionRate = commissionRate
            End If
            'set the agency commission amount on the policy
            ph.AgencyCommission = c.Commission
            'added the agency commission to the list
            _AgencyCommissions.Add(c)
        End If
    End Sub

    ''' <summary>
    ''' Creates an initial Agency commission for this commission collection for New business
    ''' </summary>
    ''' <param name="ph"></param>
    ''' <param name="co"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CreateInitialAgencyCommission(ByVal ph As PolicyHolder, ByVal co As Company)
        'We check to see if there is an initialagencycommission already and if there is then
        'we use that one. Otherwise we create a new one.
        Dim oCommission As Commission = Me.InitialAgencyCommission
        If oCommission Is Nothing Then
            oCommission = New Commission
        End If

        ' An existing initial commission is overwritten in place and keeps its ID. Commission is
        ' reset to 0 and left for the caller to compute.
        oCommission.CompanyID = ph.CompanyLinkID
        oCommission.PolicyID = ph.RecordID
        oCommission.Premium = ph.Policy.InitialPremium
        oCommission.Commission = 0.0
        ' The date part comes from the policy effective date and the time of day from
        ' IPTime.LocalTime.
        oCommission.CommissionDate = New System.DateTime(ph.Policy.EffectiveDate.Year, _
                                                         ph.Policy.EffectiveDate.Month, _
                                                         ph.Policy.EffectiveDate.Day, _
                                                         IPTime.LocalTime.Hour, _
                                                         IPTime.LocalTime.Minute, _
                                                         IPTime.LocalTime.Second)
        oCommission.EndorsementID = 0
        oCommission.IsInitialCommission = True
        oCommission.Transaction = "NEW POLICY"
        oCommission.Notes = "New policy created"
        Return oCommission
    End Function

    ''' <summary>
    ''' Get if a policy is eligible for an commission calcualted to at least one agent.
    ''' </summary>
    ''' <param name="agentCommissionStatedOnPolicy"></param>
    ''' <param name="oAgent"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsPolicyEligibleForAgentCommission(ByVal agentCommissionStatedOnPolicy As Double, ByVal oAgent As Agent) As Boolean
        ' A policy is eligible only when an agent is selected and at least one of the stated
        ' commission, CommissionPercent or agentRate is positive. This throws if oAgent is
        ' Nothing.
        Dim value = agentCommissionStatedOnPolicy > 0 OrElse oAgent.CommissionPercent > 0 OrElse oAgent.agentRate > 0
        Dim noAgent = oAgent.IsNoAgentSelected()
        Return Not noAgent AndAlso value
    End Function

    ''' <summary>
    ''' Adds a new initial Agent commission for New business for this
    ''' commission collection
    ''' </summary>
    ''' <param name="ph">The PolicyHolder object to create the 
    ''' commission from</param>
    ''' <remarks></remarks>
    Public Sub AddNewInitialAgentsCommission(ByVal ph As PolicyHolder, ByVal primaryAgent As Agent, ByVal secondaryAgent As Agent)

        Dim agentCommission As Commission = Nothing

        'primary agent
        If IsPolicyEligibleForAgentCommission(ph.AgentCommission, primaryAgent) Then
            agentCommission = CreateInitialAgentCommission(ph, primaryAgent)
            ' Only new objects (ID < 1) are added, and a reused commission keeps its ID and is not
            ' appended. Writing the amount back to ph makes a later run take the stated-commission
            ' branch.
            If agentCommission.ID < 1 Then AgentCommissions.Add(agentCommission)
            ph.AgentCommission = agentCommission.Commission

        End If

        'seconday agent
        agentCommission = Nothing
        If IsPolicyEligibleForAgentCommission(ph.AgentCommission2, secondaryAgent) Then
            agentCommission = CreateInitialAgentCommission(ph, secondaryAgent)
            If agentCommission.ID < 1 Then AgentCommissions.Add(agentCommission)
            ph.AgentCommission2 = agentCommission.Commission
        End If

    End Sub

    ''' <summary>
    ''' Creates an initial commission for this commission collection for New
    ''' business
    ''' </summary>
    ''' <param name="ph"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CreateInitialAgentCommission(ByVal ph As PolicyHolder, ByVal agent As Agent) As Commission
        'We check to see if there is an initialagentcommission already and if there is then
        'we use that one. Otherwise we create a new one.
        Dim oCommission As Commission = (From agentCom As Commission In ph.Policy.Commissions.InitialAgentCommission Where agentCom.AgentID = agent.RecordID).FirstOrDefault
        ' Reuse is looked up in ph.Policy.Commissions, not in this instance, and matched by the
        ' agent's RecordID.
        If oCommission Is Nothing Then
            oCommission = New Commission
        End If

        oCommission.PolicyID = ph.RecordID
        oCommission.Premium = ph.AgencyCommission 'take the Agency Commission as the Agent's Premium
        oCommission.Transaction = "NEW POLICY"
        oCommission.Notes = "New policy created"
        oCommission.CommissionDate = New System.DateTime(ph.Policy.EffectiveDate.Year, _
                                                         ph.Policy.EffectiveDate.Month, _
                                                         ph.Policy.EffectiveDate.Day, _
                                                         IPTime.LocalTime.Hour, _
                                                         IPTime.LocalTime.Minute, _
                                                         IPTime.LocalTime.Second)
        oCommission.EndorsementID = 0
        oCommission.CompanyID = ph.CompanyLinkID
        oCommission.AgentID = agent.RecordID
        oCommission.IsInitialCommission = True
        oCommission.Commission = 0.0

        ' Priority is a positive stated commission, then the agent's flat fee, then premium times
        ' CommissionPercent. Example: agency commission 150 and CommissionPercent 0.4 give 60. An
        ' agent matching neither AgentLinkID nor AgentLinkID2 gets 0, and one matching both is
        ' treated as primary.
        If ph.AgentLinkID = agent.RecordID Then
            If ph.AgentCommission > 0 Then
                oCommission.Commission = ph.AgentCommission
            Else
                If agent.UseFlatRate Then
                    oCommission.Commission = agent.FlatFee
                Else
                    oCommission.Commission = oCommission.Premium * agent.CommissionPercent
                End If
            End If
        ElseIf ph.AgentLinkID2 = agent.RecordID Then
            If ph.AgentCommission2 > 0 Then
                'We were given in input what the commission for agent 2 is, no need to calculate it
                oCommission.Commission = ph.AgentCommission2
            Else
                If agent.UseFlatRate Then
                    oCommission.Commission = agent.FlatFee
                Else
                    oCommission.Commission = oCommission.Premium * agent.CommissionPercent
                End If
            End If
        End If
        Return oCommission
    End Function

    ''' <summary>
    ''' Returns true if both AgentsCommissions and AgencyCommissions lists are empty
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function IsEmpty() As Boolean
        If AgencyCommissions.Count = 0 AndAlso AgentCommissions.Count = 0 Then Return True
        Return False
    End Function

    ''' <summary>
    ''' Returns true if the AgentsCommissions list is empty
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function IsAgentsEmpty() As Boolean
        Return (AgentCommissions.Count = 0)
    End Function

End Class
