''' <summary>
''' Holds one policy's commission records in two lists: agency rows, whose agent ID is missing or
''' below 1, and agent rows. The lists are filled from the IP services data API, or built from a
''' PolicyHolder's current commission figures. The two Initial properties pick the
''' initial-commission entries out of those lists. Save and SaveInitialCommissions push each entry
''' through SaveWebservice. After saving, unpaid initial rows for agents no longer on the policy are
''' removed with direct SQL against the Commissions table. Every constructor calls CheckgCache
''' before anything reads gCache agents or companies.
''' </summary>
Public Class Commissions
    Implements ICloneable
    Private _AgencyCommissions As List(Of Commission)
    Private _AgentCommissions As List(Of Commission)
    ''' <summary>
    ''' Reused as one list object: each read of InitialAgentCommission clears and refills it rather
    ''' than allocating a new list.
    ''' </summary>
    Private _InitialAgentCommission As List(Of Commission) = Nothing
    ''' <summary>
    ''' Caches the agency initial commission once found, so later changes to AgencyCommissions are
    ''' not seen by InitialAgencyCommission.
    ''' </summary>
    Private _InitialAgencyCommission As Commission = Nothing
    Public Property AgencyCommissions() As List(Of Commission)
        Get
            Return _AgencyCommissions
        End Get
        Set(ByVal value As List(Of Commission))
            _AgencyCommissions = value
        End Set
    End Property
    Public Property AgentCommissions() As List(Of Commission)
        Get
            Return _AgentCommissions
        End Get
        Set(ByVal value As List(Of Commission))
            _AgentCommissions = value
        End Set
    End Property
    ''' <summary>
    ''' Recomputed from AgentCommissions on every read. A list returned by an earlier read is the
    ''' same object, so its contents change when the property is read again.
    ''' </summary>
    Public ReadOnly Property InitialAgentCommission() As List(Of Commission)
        Get
            If _InitialAgentCommission IsNot Nothing Then
                _InitialAgentCommission.Clear()
            Else
                _InitialAgentCommission = New List(Of Commission)
            End If
            For Each c As Commission In AgentCommissions
                If c.IsInitialCommission Then
                    _InitialAgentCommission.Add(c)
                End If
            Next

            Return _InitialAgentCommission
        End Get
    End Property
    ''' <summary>
    ''' Returns the cached entry if one exists. Otherwise it takes the first agency row with AgentID
    ''' 0 or less that is flagged initial and caches it. It returns Nothing when none qualifies.
    ''' </summary>
    Public ReadOnly Property InitialAgencyCommission() As Commission
        Get
            If _InitialAgencyCommission IsNot Nothing Then
                Return _InitialAgencyCommission
            Else
                For Each c In AgencyCommissions
                    If (c.AgentID <= 0 AndAlso c.IsInitialCommission) Then
                        _InitialAgencyCommission = c
                        Return c
                    End If
                Next
            End If
            Return Nothing
        End Get
    End Property
    ''' <summary>
    ''' MemberwiseClone is shallow, so the clone shares the same list objects and cached initial
    ''' entries as the original.
    ''' </summary>
    Public Function Clone() As Object Implements ICloneable.Clone
        Return DirectCast(Me.MemberwiseClone, Commissions)
    End Function


    ''' <summary>
    ''' Sets up empty lists and the cache state that the other constructors and methods rely on, so
    ''' a new instance never has Nothing lists.
    ''' </summary>
    Sub New()

        AgencyCommissions = New List(Of Commission)
        AgentCommissions = New List(Of Commission)
        _InitialAgentCommission = Nothing
        _InitialAgencyCommission = Nothing
        CheckgCache()

    End Sub

    Sub New(ByVal identity As Integer, ByVal IDType As NewCommissionIDType)
        Me.New()
        ' Replaced with a real list because the row loop below adds initial agent rows to it
        ' directly.
        _InitialAgentCommission = New List(Of Commission)

        Dim ipData As IPServicesData.Data = WebReferenceHelper.GetIPDataAPI(IsTestOrDeveloperMachine)
        Dim IPCriteria As New List(Of IPServicesData.IPCriteria)

        Dim c1 As New IPServicesData.IPCriteria
        ' The ID type decides which criteria key the service filters on: endorsement ID or client
        ' (policy) ID.
        Select Case IDType
            Case NewCommissionIDType.EndorsementID
                c1.Key = "endID"
            Case NewCommissionIDType.PolicyID
                c1.Key = "clientID"
        End Select

        c1.Value = CStr(identity)
        IPCriteria.Add(c1)

        Dim c2 As New IPServicesData.IPCriteria
        ' Restricts the service result to rows not marked deleted.
        c2.Key = "Deleted"
        c2.Value = "0"
        IPCriteria.Add(c2)

        Dim resultsDT As DataTable = ipData.GetCommissions(IPSERVICES_AUTH,
                                                           Setup.ServerConfig.ToXML,
                                                           IPCriteria.ToArray)

        If resultsDT IsNot Nothing Then
            Dim rowCommission As Commission = Nothing
            For Each row As DataRow In resultsDT.Rows
                rowCommission = New Commission(row)
                ' OrElse short-circuits, so a DBNull agentID is never compared. For example,
                ' agentID NULL or 0 goes to the agency list, and agentID 5 goes to the agent list.
                If IsDBNull(row("agentID")) OrElse row("agentID") < 1 Then
                    AgencyCommissions.Add(rowCommission)
                    If rowCommission.IsInitialCommission Then
                        ' If several agency rows are flagged initial, the last one read wins.
                        _InitialAgencyCommission = rowCommission
                    End If
                Else
                    AgentCommissions.Add(rowCommission)
                    If rowCommission.IsInitialCommission Then
                        _InitialAgentCommission.Add(rowCommission)
                    End If
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Builds commissions from the policy holder's figures instead of reading stored rows.
    ''' CheckgCache runs first because both Add methods look up companies and agents in gCache.
    ''' </summary>
    Sub New(ByVal ph As PolicyHolder)
        CheckgCache()
        AgencyCommissions = New List(Of Commission)
        AgentCommissions = New List(Of Commission)
        AddNewInitialAgencyCommission(ph)
        AddOrUpdateInitialAgentCommissions(ph)
    End Sub

    ''' <summary>
    ''' Loads by client ID the same way as the policy-ID path of the identity constructor, but
    ''' without calling Me.New().
    ''' </summary>
    Sub New(ByVal ClientID As Integer)
        CheckgCache()
        AgencyCommissions = New List(Of Commission)
        AgentCommissions = New List(Of Commission)
        _InitialAgentCommission = New List(Of Commission)

        Dim ipData As IPServicesData.Data = WebReferenceHelper.GetIPDataAPI(IsTestOrDeveloperMachine)

        Dim c1 As New IPServicesData.IPCriteria
        c1.Key = "clientID"
        c1.Value = CStr(ClientID)

        Dim c2 As New IPServicesData.IPCriteria
        c2.Key = "Deleted"
        c2.Value = "0"

        Dim IPCriteria As New List(Of IPServicesData.IPCriteria)
        IPCriteria.Add(c1)
        IPCriteria.Add(c2)


        Dim resultsDT As DataTable = ipData.GetCommissions(IPSERVICES_AUTH,
                                                           Setup.ServerConfig.ToXML,
                                                           IPCriteria.ToArray)

        If resultsDT IsNot Nothing Then
            Dim rowCommission As Commission = Nothing
            For Each row As DataRow In resultsDT.Rows
                rowCommission = New Commission(row)
                If IsDBNull(row("agentID")) OrElse row("agentID") < 1 Then
                    AgencyCommissions.Add(rowCommission)
                    If rowCommission.IsInitialCommission Then
                        _InitialAgencyCommission = rowCommission
                    End If
                Else
                    AgentCommissions.Add(rowCommission)
                    If rowCommission.IsInitialCommission Then
                        _InitialAgentCommission.Add(rowCommission)
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Sums wi over every agency row; an empty list gives 0.0.
    ''' </summary>
    Function AgencyCommissionTotal() As Double
        Dim total_ As Double = 0.0
        For Each agencyCommission As Commission In AgencyCommissions
            total_ += agencyCommission.wi
        Next
        Return total_
    End Function
    ''' <summary>
    ''' Sums wi only for rows matching the given agent. For example, rows for agent 7 with wi 50 and
    ''' 25 plus a row for agent 9 with wi 10 give 75 for agent 7.
    ''' </summary>
    Function AgentCommissionTotal(ByVal AgentID As Integer) As Double
        Dim total_ As Double = 0.0
        For Each agentCommission As Commission In AgentCommissions
            If agentCommission.AgentID = AgentID Then
                total_ += agentCommission.wi
            End If
        Next
        Return total_
    End Function

    Public Sub Save()
        ' Agency rows are saved first, then agent rows.
        For Each ac As Commission In AgencyCommissions
            ac.SaveWebservice()
        Next
        For Each ac As Commission In AgentCommissions
            ac.SaveWebservice()
        Next
    End Sub

    ''' <summary>
    ''' Goes through the Initial properties, so the agent entries are recomputed from
    ''' AgentCommissions at save time.
    ''' </summary>
    Public Sub SaveInitialCommissions(ph As PolicyHolder)
        If InitialAgencyCommission IsNot Nothing Then
            InitialAgencyCommission.SaveWebservice()
        End If
        For Each c In InitialAgentCommission
            c.SaveWebservice()
        Next
        ' Runs after the saves. The cleanup query excludes the policy's current agents, so only
        ' initial rows belonging to agents no longer linked are deleted.
        RemoveUnrelatedInitialCommissions(ph)
    End Sub

    Public Sub AddNewInitialAgencyCommission(ph As PolicyHolder)
        Dim c As Commission = CreateInitialAgencyCommission(ph)
        If c IsNot Nothing Then
            ' Overwrites the empty Transaction and Notes set at creation with text based on the
            ' quote status.
            c.Transaction = GetTransaction(ph)
            c.Notes = GetNote(ph)
            _AgencyCommissions.Add(c)
        End If
    End Sub

    Public Sub AddOrUpdateInitialAgentCommissions(ph As PolicyHolder)
        ' The two agent slots are handled independently. Each one may create, update or zero its
        ' own initial row.
        AddOrUpdateInitialAgentCommission(ph, ph.AgentLinkID, ph.AgentCommission)
        AddOrUpdateInitialAgentCommission(ph, ph.AgentLinkID2, ph.AgentCommission2)
    End Sub

    Private Sub AddOrUpdateInitialAgentCommission(ph As PolicyHolder, ByVal agentID As Integer, ByVal commissionAmount As Double)
        Dim foundAgent As Agent = gCache.Agents.GetAgentByID(agentID)
        ' Skips agents not found in the cache and the placeholder "no agent selected" entry.
        If foundAgent IsNot Nothing AndAlso Not foundAgent.IsNoAgentSelected Then
            ' Looks for an existing initial row for this agent, so a second call updates that row
            ' instead of adding a duplicate.
            Dim agentCommission = AgentCommissions.FirstOrDefault(Function(x) x.AgentID = agentID AndAlso x.IsInitialCommission)
            If commissionAmount > 0 Then 'create/update initial commission
                If agentCommission Is Nothing Then 'create commission
                    agentCommission = CreateInitialAgentCommission(commissionAmount, ph, agentID)
                    If agentCommission IsNot Nothing Then
                        agentCommission.Transaction = GetTransaction(ph)
                        agentCommission.Notes = GetNote(ph)
                        AgentCommissions.Add(agentCommission)
                    End If
                Else
                    'update initial commission
                    agentCommission.wi = commissionAmount
                    ' On update, the date is the effective date as stored, without the current
                    ' time-of-day used when creating.
                    agentCommission.CommissionDate = ph.Policy.EffectiveDate
                End If
            Else 'remove initial commission
                ' A zero or negative amount does not remove the row from the list. For example,
                ' agent 12's initial row with wi 40 becomes wi 0, and it is still saved that way.
                If agentCommission IsNot Nothing Then
                    agentCommission.wi = 0.0#
                    agentCommission.CommissionDate = ph.Policy.EffectiveDate
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns Nothing unless both AgencyCommission and the chosen premium are above 0.
    ''' </summary>
    Private Shared Function CreateInitialAgencyCommission(ByVal ph As PolicyHolder) As Commission
        Dim c As Company = gCache.Companies.GetCompany(ph.CompanyLinkID)
        If ph.AgencyCommission > 0 Then
            Dim agencyCommission As New Commission
            agencyCommission.CompanyID = ph.CompanyLinkID
            agencyCommission.PolicyID = ph.RecordID
            If c IsNot Nothing Then
                ' Companies paying monthly use the down payment as the premium. Others, and
                ' unknown companies, use the initial premium. So a monthly company with
                ' DownPayment 0 yields Nothing even when AgencyCommission is 100.
                If c.CommissionPaidMonthly Then
                    agencyCommission.Premium = ph.DownPayment
                Else 'The company pays commission on a yearly basis
                    agencyCommission.Premium = ph.Policy.InitialPremium
                End If
            Else
                agencyCommission.Premium = ph.Policy.InitialPremium
            End If

            If agencyCommission.Premium > 0 Then
                agencyCommission.wi = ph.AgencyCommission
                ' Takes the date part from the policy effective date and the time part from
                ' LocalTime.
                agencyCommission.CommissionDate = New Date(ph.Policy.EffectiveDate.Year, ph.Policy.EffectiveDate.Month, ph.Policy.EffectiveDate.Day, LocalTime.Hour, LocalTime.Minute, LocalTime.Second)
                agencyCommission.EndorsementID = 0
                agencyCommission.IsInitialCommission = True
                agencyCommission.Transaction = String.Empty
                agencyCommission.Notes = String.Empty
                Return agencyCommission
            End If
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns Nothing when the amount is 0 or less. The only caller shown already checks that the
    ''' amount is above 0.
    ''' </summary>
    Private Shared Function CreateInitialAgentCommission(ByVal AgentCommission As Double, ByVal ph As PolicyHolder, ByVal agentid As Int32) As Commission
        Dim newCommission As Commission = Nothing
        If AgentCommission > 0 Then

            newCommission = New Commission
            newCommission.PolicyID = ph.RecordID
            ' The agency commission amount serves as this row's premium.
            newCommission.Premium = ph.AgencyCommission
            newCommission.Transaction = String.Empty
            newCommission.Notes = String.Empty
            newCommission.wi = AgentCommission
            newCommission.CommissionDate = New Date(ph.Policy.EffectiveDate.Year, ph.Policy.EffectiveDate.Month, ph.Policy.EffectiveDate.Day, LocalTime.Hour, LocalTime.Minute, LocalTime.Second)
            newCommission.EndorsementID = 0
            newCommission.CompanyID = ph.CompanyLinkID
            newCommission.AgentID = agentid
            newCommission.IsInitialCommission = True
        End If
        Return newCommission
    End Function

    Public Function IsEmpty() As Boolean
        If AgencyCommissions.Count = 0 AndAlso AgentCommissions.Count = 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Function IsAgentsEmpty() As Boolean
        If AgentCommissions.Count = 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Function GetTransaction(ByVal ph As PolicyHolder) As String
        ' Upper-cased so any casing of "renewal" matches; every other status counts as a new
        ' policy.
        Select Case ph.Policy.QuoteStatus.ToUpper
            Case "RENEWAL"
                Return "Renewal Business"
            Case Else
                Return "NEW POLICY"
        End Select
    End Function

    Private Function GetNote(ByVal ph As PolicyHolder) As String
        ' Renewals get no note; every other status gets the new-policy note.
        Select Case ph.Policy.QuoteStatus.ToUpper
            Case "RENEWAL"
                Return String.Empty
            Case Else
                Return "New policy created"
        End Select
    End Function

    Private Sub RemoveUnrelatedInitialCommissions(ph As PolicyHolder)

        Dim noAgentSelected As Agent = gCache.Agents.GetNoAgentSelected

        ' The NOT IN list always starts with 0, so it is never empty, and agency rows with agentID
        ' 0 are never selected. Rows with agentID NULL also fail NOT IN under SQL rules, so they
        ' are kept.
        Dim sql As String = "WHERE clientID = @clientID AND initialCommission <> 0 AND paid = 0 AND agentID NOT IN (0"
        ' For example, with AgentLinkID 12 and AgentLinkID2 equal to the placeholder's RecordID,
        ' the clause ends "NOT IN (0,12)".
        sql &= AddAgentIDToRemoveInitialCommissionsQuery(ph.AgentLinkID, noAgentSelected)
        sql &= AddAgentIDToRemoveInitialCommissionsQuery(ph.AgentLinkID2, noAgentSelected)
        sql &= ")"

        Dim dt As New DataTable
        Using r As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString,
                                                                   CommandType.Text,
                                                                   "SELECT * FROM Commissions WITH (NOLOCK) " & sql,
                                        New SqlClient.SqlParameter("clientID", ph.RecordID))

            ' Rows are loaded into a DataTable so the reader is disposed before each Delete runs.
            dt.Load(r)
        End Using

        For Each dr As DataRow In dt.Rows
            Dim c As New Commission(dr)
            ' Only unpaid, initial rows for agents not currently on the policy reach this Delete.
            c.Delete("This may occur when the agents on the policy have been modified or when saving a commissioned policy paid month to month.")
        Next

    End Sub

    ''' <summary>
    ''' Returns ",ID" for a real agent, or an empty string for 0, negatives or the placeholder
    ''' agent. Only integers are concatenated into the SQL text.
    ''' </summary>
    Private Function AddAgentIDToRemoveInitialCommissionsQuery(agentID As Integer, noAgentSelected As Agent) As String
        If agentID > 0 AndAlso agentID <> noAgentSelected.RecordID Then
            Return "," & CStr(agentID)
        End If
        Return String.Empty
    End Function

    ''' <summary>
    ''' With includingPaidCommissions False, only rows with paid = 0 are deleted. Every deleted row
    ''' gets the caller's note.
    ''' </summary>
    Public Shared Sub DeleteAllCommissionsForPolicy(id As Integer, includingPaidCommissions As Boolean, specialNote As String)

        Dim dt As New DataTable
        Using r As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString,
                                                                   CommandType.Text,
                                                                   "SELECT * FROM Commissions WITH (NOLOCK) " &
                                                                   "WHERE clientID = @clientID" & If(includingPaidCommissions = False, " AND paid = 0", String.Empty),
                                                                   New SqlClient.SqlParameter("clientID", id))
            dt.Load(r)
        End Using

        For Each dr As DataRow In dt.Rows
            Dim c As New Commission(dr)
            c.Delete(specialNote)
        Next

    End Sub

    Public Shared Sub DeleteInvalidCommissionsForMonthToMonthPolicies(policyID As Integer)
        ' Treats NULL paid and NULL rec as 0, and requires a non-null, nonzero initialCommission,
        ' so only unpaid, unreconciled initial rows are deleted.
        Dim sql As String = "SELECT * FROM Commissions WHERE clientID = @clID AND initialCommission <> 0 AND initialCommission IS NOT NULL and (paid = 0 OR paid IS NULL) AND (rec = 0 OR rec IS NULL)"
        Dim dt As New DataTable
        Using r As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString,
                                                                    CommandType.Text,
                                                                    sql,
                                                                    New SqlClient.SqlParameter("clID", policyID))

            dt.Load(r)

        End Using

        For Each dr As DataRow In dt.Rows
            Dim c As New Commission(dr)
            c.Delete("Removing any initial, unpaid commissions for month to month policies created.")
        Next
    End Sub

    ''' <summary>
    ''' Chooses the criteria key in the identity constructor: PolicyID filters on clientID, and
    ''' EndorsementID filters on endID.
    ''' </summary>
    Public Enum NewCommissionIDType
        PolicyID = 0
        EndorsementID = 1
    End Enum
End Class
