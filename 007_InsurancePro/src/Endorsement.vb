' Represents one policy endorsement, a dated premium change with a type and memo, and manages the
' commission records tied to it. An instance is filled from a data row or by the caller and then
' saved through the data web service, which returns its ID. CreateCommissions must run only after
' that, because each commission copies Me.ID as its endorsement ID. Most commission work is
' skipped when the user option CommissionBasedonAgencyFee is set. Both constructors fill the
' shared agents cache when it is empty, and CreateCommissions relies on that cache for agent
' lookups; two shared functions convert premiums between full-term and prorated values.
Imports SqlHelper

Public Class Endorsement

#Region "Constructors"

    ''' <summary>
    ''' Expects the columns endID, endDate, premiumChange, memo, endType and clientID, and clientID
    ''' becomes PolicyID. Me.New runs first and fills the agents cache if it is empty.
    ''' </summary>
    Sub New(dr As DataRow)
        Me.New()
        ID = CType(dr("endID"), Integer)
        EndorsementDate = dr("endDate")
        PremiumChange = dr("premiumChange")
        ' Normalizes line breaks by dropping carriage returns and turning each line feed into
        ' CRLF. A CR LF pair and a bare LF both end up as CRLF, while a bare CR is removed.
        Text = dr("memo").ToString.Replace(CChar(vbCr), String.Empty).Replace(CChar(vbLf), CStr(vbCrLf))
        Type = dr("endType").ToString
        PolicyID = CInt(dr("clientID"))

        ' Commissions are loaded from storage by endorsement ID only when commissions are not
        ' based on the agency fee; otherwise the empty default set stays.
        If Not modGlobal.UserOptions.CommissionBasedonAgencyFee Then
            Me.Commissions = New Commissions(Me.ID, Commissions.NewCommissionIDType.EndorsementID)
        End If

        'Check the agents cache
        '----------------------
        If gCache.Agents.Count = 0 Then gCache.RefreshAgentsCache()
    End Sub


    Public Sub New()
        'Check the agents cache
        '----------------------
        If gCache.Agents.Count = 0 Then gCache.RefreshAgentsCache()
    End Sub

#End Region

#Region "Private Variables"

    ''' <summary>
    ''' -1 marks an endorsement not yet saved; Endorsements.SaveEndorsements inserts only items
    ''' whose ID is 0 or -1.
    ''' </summary>
    Private _ID As Integer = -1
    Private _Type As String = String.Empty
    Private _Text As String = String.Empty
    ''' <summary>
    ''' Defaults to the local time at which the object is created.
    ''' </summary>
    Private _EndorsementDate As Date = LocalTime()
    Private _PremiumChange As Double = 0.0R
    Private _AgencyCommChange As Double = 0.0R
    Private _NewMonthlyPayment As Double = 0.0R
    Private _PolicyID As Integer = -1
    ''' <summary>
    ''' Starts as an empty set, so CreateCommissions and CanDelete can add to it or iterate it
    ''' without a prior load.
    ''' </summary>
    Private _Commissions As New Commissions

#End Region

#Region "Public Function"

    ''' <summary>
    ''' Nothing is added when the agency-fee option is on or AgencyCommChange is zero. Otherwise one
    ''' agency commission is added for AgencyCommChange. Each of the holder's two agent links that
    ''' is positive and points to a cached agent not named "NO AGENT SELECTED" also gets an agent
    ''' entry carrying AgencyCommChange times that agent's stored agentCommPercent; for example, 200
    ''' with a stored 0.25 gives 50. Entries are only added to the in-memory lists, and the caller
    ''' saves them.
    ''' </summary>
    Public Sub CreateCommissions(ph As PolicyHolder)
        If modGlobal.UserOptions.CommissionBasedonAgencyFee = False Then
            Dim sSql As String = "SELECT agentCommPercent FROM agentInfo WITH (NOLOCK) WHERE agentID = @agentID"
            Dim agent1Comm As Commission = Nothing
            Dim agent1Amount As Double = 0.0R
            If Not AgencyCommChange = 0.0R Then
                agent1Comm = New Commission
                agent1Comm.PolicyID = ph.RecordID
                agent1Comm.wi = AgencyCommChange
                ' Keeps the endorsement's calendar day but takes the current local time of day.
                agent1Comm.CommissionDate = New Date(EndorsementDate.Year, EndorsementDate.Month, EndorsementDate.Day, LocalTime.Hour, LocalTime.Minute, LocalTime.Second)
                agent1Comm.CompanyID = ph.CompanyLinkID
                agent1Comm.EndorsementID = Me.ID
                agent1Comm.Notes = Me.Text
                agent1Comm.Transaction = Me.Type
                agent1Comm.Premium = Me.PremiumChange
                agent1Comm.IsInitialCommission = False
                Me.Commissions.AgencyCommissions.Add(agent1Comm)
                If ph.AgentLinkID > 0 Then
                    Dim agnt As Agent = gCache.Agents.GetAgentByID(ph.AgentLinkID)
                    If agnt IsNot Nothing Then
                        If agnt.Name.ToUpper <> "NO AGENT SELECTED" Then
                            ' Queries agentCommPercent for this agent on every call; the cache is
                            ' used only for the existence and name checks.
                            agent1Amount = CDbl(ExecuteScalar(Setup.ServerConfig.ConnectionString, CommandType.Text, sSql, New SqlClient.SqlParameter("agentID", ph.AgentLinkID)))
                            agent1Comm = New Commission
                            agent1Comm.PolicyID = Me.PolicyID
                            agent1Comm.wi = AgencyCommChange * agent1Amount
                            agent1Comm.CommissionDate = New Date(EndorsementDate.Year, EndorsementDate.Month, EndorsementDate.Day, LocalTime.Hour, LocalTime.Minute, LocalTime.Second)
                            agent1Comm.CompanyID = ph.CompanyLinkID
                            agent1Comm.EndorsementID = Me.ID
                            agent1Comm.Notes = Me.Text
                            agent1Comm.Transaction = Me.Type
                            agent1Comm.Premium = Me.AgencyCommChange
                            agent1Comm.AgentID = ph.AgentLinkID
                            agent1Comm.IsInitialCommission = False
                            Me.Commissions.AgentCommissions.Add(agent1Comm)
                        End If
                    End If
                End If
                ' Repeats the first agent's steps for the second agent link.
                If ph.AgentLinkID2 > 0 Then
                    Dim agnt As Agent = gCache.Agents.GetAgentByID(ph.AgentLinkID2)
                    If agnt IsNot Nothing Then
                        If agnt.Name.ToUpper <> "NO AGENT SELECTED" Then
                            agent1Amount = CDbl(ExecuteScalar(Setup.ServerConfig.ConnectionString, CommandType.Text, sSql, New SqlClient.SqlParameter("agentID", ph.AgentLinkID2)))
                            agent1Comm = New Commission
                            agent1Comm.PolicyID = Me.PolicyID
                            agent1Comm.wi = AgencyCommChange * agent1Amount
                            agent1Comm.CommissionDate = New Date(EndorsementDate.Year, EndorsementDate.Month, EndorsementDate.Day, LocalTime.Hour, LocalTime.Minute, LocalTime.Second)
                            agent1Comm.CompanyID = ph.CompanyLinkID
                            agent1Comm.EndorsementID = Me.ID
                            agent1Comm.Notes = Me.Text
                            agent1Comm.Transaction = Me.Type
                            agent1Comm.AgentID = ph.AgentLinkID2
                            agent1Comm.Premium = Me.AgencyCommChange
                            Me.Commissions.AgentCommissions.Add(agent1Comm)
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sends a one-row table built from the current fields to the data web service and replaces ID
    ''' with the value the service returns, so a new endorsement gets its ID here. PolicyID must be
    ''' set beforehand, because it is sent both in the row and as an argument.
    ''' </summary>
    Public Sub Save()
        Dim dt As New DataTable("Endorsement")
        dt.Columns.Add(New DataColumn("id", GetType(Integer)))
        dt.Columns.Add(New DataColumn("clientID", GetType(Integer)))
        dt.Columns.Add(New DataColumn("endDate", GetType(DateTime)))
        dt.Columns.Add(New DataColumn("endType", GetType(String)))
        dt.Columns.Add(New DataColumn("premiumChange", GetType(Double)))
        dt.Columns.Add(New DataColumn("Memo", GetType(String)))
        Dim dr As DataRow = dt.NewRow
        dr("id") = ID
        dr("clientID") = PolicyID
        dr("endDate") = EndorsementDate
        dr("endType") = Type
        dr("premiumChange") = PremiumChange
        dr("Memo") = Text
        dt.Rows.Add(dr)
        Dim WS As InsurancePro.IPServicesData.Data = WebReferenceHelper.GetIPDataAPI(modGlobal.IsTestOrDeveloperMachine)
        ID = WS.SaveEndorsement(IPSERVICES_AUTH, Setup.ServerConfig.ToXML, PolicyID, -1, dt)
        WS.Dispose()
    End Sub

    Public Enum EndorseCanDeleteReason
        CanDelete = 0
        AgencyCommissionPaid = 1
        AgencyCommissionReconciled = 2
        AgentCommissionPaid = 3
        AgentCommissionReconciled = 4
    End Enum

    ''' <summary>
    ''' Returns each distinct reason found among the held agency and agent commissions, or a single
    ''' CanDelete when none applies. With the agency-fee option on, no commission is checked and the
    ''' result is always CanDelete. Example: one paid agency commission and one reconciled agent
    ''' commission give AgencyCommissionPaid and AgentCommissionReconciled.
    ''' </summary>
    Public Function CanDelete() As EndorseCanDeleteReason()
        Dim oReasons As New List(Of EndorseCanDeleteReason)
        If modGlobal.UserOptions.CommissionBasedonAgencyFee = False Then
            'Check the commissions
            '---------------------
            For Each oComm As Commission In Me.Commissions.AgencyCommissions
                If oComm.CommissionPaid Then
                    If oReasons.Contains(EndorseCanDeleteReason.AgencyCommissionPaid) = False Then oReasons.Add(EndorseCanDeleteReason.AgencyCommissionPaid)
                End If
                If oComm.CommissionReconciled Then
                    If oReasons.Contains(EndorseCanDeleteReason.AgencyCommissionReconciled) = False Then oReasons.Add(EndorseCanDeleteReason.AgencyCommissionReconciled)
                End If
            Next
            For Each oComm As Commission In Me.Commissions.AgentCommissions
                If oComm.CommissionPaid Then
                    If oReasons.Contains(EndorseCanDeleteReason.AgentCommissionPaid) = False Then oReasons.Add(EndorseCanDeleteReason.AgentCommissionPaid)
                End If
                If oComm.CommissionReconciled Then
                    If oReasons.Contains(EndorseCanDeleteReason.AgentCommissionReconciled) = False Then oReasons.Add(EndorseCanDeleteReason.AgentCommissionReconciled)
                End If
            Next
        End If

        If oReasons.Count = 0 Then
            oReasons.Add(EndorseCanDeleteReason.CanDelete)
        End If
        Return oReasons.ToArray

    End Function

    ''' <summary>
    ''' Replaces the held commissions with those stored for the current ID.
    ''' </summary>
    Private Sub LoadCommissions()
        Me.Commissions = New Commissions(Me.ID, Commissions.NewCommissionIDType.EndorsementID)
    End Sub

    ''' <summary>
    ''' Commissions are reloaded from storage first, so the ones stored for this ID are removed
    ''' rather than whatever is held in memory. Each is deleted with the same explanatory text, and
    ''' only after that is the endorsement row itself deleted.
    ''' </summary>
    Public Sub DeleteEndorsement()

        If modGlobal.UserOptions.CommissionBasedonAgencyFee = False Then
            LoadCommissions()
            For Each oAComm As Commission In Me.Commissions.AgencyCommissions
                oAComm.Delete("Deleting commission associated with an endorsement that is being deleted.")
            Next
            For Each oAComm As Commission In Me.Commissions.AgentCommissions
                oAComm.Delete("Deleting commission associated with an endorsement that is being deleted.")
            Next
        End If
        ExecuteNonQuery(Setup.ServerConfig.ConnectionString, CommandType.Text, "DELETE FROM Endorsement WHERE endID = @endID", New SqlClient.SqlParameter("endID", ID))
        ' Builds the text of a note on the policy recording who deleted the endorsement, its type,
        ' the premium change in currency format and the memo. The Note is created with the current
        ' login's record ID.
        Dim sDesc As New System.Text.StringBuilder(String.Format("Endorsement Deleted." & vbCrLf & "By: {0}" & vbCrLf & "Type: {1}" & vbCrLf & "Premium Change: {2:c}" & vbCrLf & "Additional Information: {3}", _
                                                                 currentLogin.Name, Type, PremiumChange, Text))
        Dim oNote As New Note(PolicyID, currentLogin.RecordID, sDesc.ToString, True)
    End Sub

#End Region

#Region "Public Shared Function"

    ''' <summary>
    ''' Scales a full-term change to the part of the term left after the endorsement date: the
    ''' change divided by the term's days, times the days from the endorsement date to expiration.
    ''' Example: 365 over a 365-day term with 73 days left gives 73. A zero-day term returns 0, and
    ''' an endorsement date after expiration makes the day count, and so the result, negative.
    ''' </summary>
    Public Shared Function GetProratedEndorsementValue(dblChange As Double, endEffectiveDate As Date, policyEffectiveDate As Date, policyExpirationDate As Date) As Double
        GetProratedEndorsementValue = 0.0R
        Dim dblProratedValue As Double = 0.0R
        Dim dblAmountOriginal As Double = 0.0R
        Dim iNumDaysToBeProrated As Integer = 0
        Dim iNumDaysInPolicyTerm As Integer = 0
        iNumDaysToBeProrated = DateDiff(DateInterval.Day, endEffectiveDate.Date, policyExpirationDate.Date)
        iNumDaysInPolicyTerm = DateDiff(DateInterval.Day, policyEffectiveDate.Date, policyExpirationDate.Date)
        If iNumDaysInPolicyTerm = 0 Then Return 0.0R 'prevent divide by zero
        dblAmountOriginal = dblChange / iNumDaysInPolicyTerm '//get a per day value of original premium
        dblProratedValue = iNumDaysToBeProrated * dblAmountOriginal
        Return dblProratedValue
    End Function

    ''' <summary>
    ''' Works as the inverse of GetProratedEndorsementValue, treating dblChange as already prorated
    ''' and scaling it back to the full term: the change divided by the remaining days, times the
    ''' term's days. Example: 73 with 73 days left in a 365-day term gives 365. Returns 0 when
    ''' either day count is zero.
    ''' </summary>
    Public Shared Function GetEndorsementValueFromProrated(dblChange As Double, endEffectiveDate As Date, policyEffectiveDate As Date, policyExpirationDate As Date) As Double
        GetEndorsementValueFromProrated = 0.0R
        Dim dblProratedValue As Double = 0.0R
        Dim dblAmountOriginal As Double = 0.0R
        Dim iNumDaysToBeProrated As Integer = 0
        Dim iNumDaysInPolicyTerm As Integer = 0
        iNumDaysToBeProrated = DateDiff(DateInterval.Day, endEffectiveDate.Date, policyExpirationDate.Date)
        iNumDaysInPolicyTerm = DateDiff(DateInterval.Day, policyEffectiveDate.Date, policyExpirationDate.Date)
        If iNumDaysInPolicyTerm = 0 OrElse iNumDaysToBeProrated = 0 Then Return 0.0R 'prevent divide by zero
        dblAmountOriginal = dblChange / iNumDaysToBeProrated '//get a per day value of original premium
        dblProratedValue = iNumDaysInPolicyTerm * dblAmountOriginal
        Return dblProratedValue
    End Function

#End Region

#Region "Public Properties"

    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            _ID = value
        End Set
    End Property

    Public Property Type() As String
        Get
            Return _Type
        End Get
        Set(ByVal value As String)
            _Type = value
        End Set
    End Property

    Public Property Text() As String
        <System.Diagnostics.DebuggerStepThrough()> Get
            Return _Text
        End Get
        <System.Diagnostics.DebuggerStepThrough()> Set(ByVal Value As String)
            _Text = Value
        End Set
    End Property

    Public Property EndorsementDate() As Date
        <System.Diagnostics.DebuggerStepThrough()> Get
            Return _EndorsementDate
        End Get
        <System.Diagnostics.DebuggerStepThrough()> Set(ByVal Value As Date)
            _EndorsementDate = Value
        End Set
    End Property

    Public Property PremiumChange() As Double
        <System.Diagnostics.DebuggerStepThrough()> Get
            Return _PremiumChange
        End Get
        <System.Diagnostics.DebuggerStepThrough()> Set(ByVal Value As Double)
            _PremiumChange = Value
        End Set
    End Property

    Public Property AgencyCommChange() As Double
        <System.Diagnostics.DebuggerStepThrough()> Get
            Return _AgencyCommChange
        End Get
        <System.Diagnostics.DebuggerStepThrough()> Set(ByVal Value As Double)
            _AgencyCommChange = Value
        End Set
    End Property

    Public Property NewMonthlyPayment() As Double
        <System.Diagnostics.DebuggerStepThrough()> Get
            Return _NewMonthlyPayment
        End Get
        <System.Diagnostics.DebuggerStepThrough()> Set(ByVal Value As Double)
            _NewMonthlyPayment = Value
        End Set
    End Property

    Public Property PolicyID() As Integer
        Get
            Return _PolicyID
        End Get
        Set(ByVal value As Integer)
            _PolicyID = value
        End Set
    End Property

    ''' <summary>
    ''' The DataRow constructor and LoadCommissions replace this set, while CreateCommissions
    ''' appends to whatever set is held.
    ''' </summary>
    Public Property Commissions() As Commissions
        Get
            Return _Commissions
        End Get
        Set(value As Commissions)
            _Commissions = value
        End Set
    End Property

#End Region

End Class
