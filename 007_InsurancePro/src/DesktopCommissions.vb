Imports System.Data.SqlClient
Imports System.Runtime.CompilerServices
Imports PRISATRO.Utilities
Imports InsurancePro.Setup

''' <summary>
''' The desktop's commission rules, taken over from its own copies of Commission, Commissions
''' and InsPolicy (which stay out of the build, 008 IPCoreLib's classes being built): commissions
''' on the policy's premium or down payment with the company's fees, the initial agency and agent
''' commissions of a new policy, and their saving and deleting in the agency database.
''' </summary>
Public Module CommissionDesktop

    ''' <summary>
    ''' Saves the commission (a new one when ID is below 1) and keeps the ID it is stored under.
    ''' </summary>
    <Extension()> Public Sub SaveWebservice(ByVal c As Commission)
        CommissionSqlDbPersistence.Save(CurrentIPSystem(), c)
    End Sub

    Public Function CalculateCommission(ByVal ph As PolicyHolder, ByVal PolicyEffDate As Date, ByVal PolicyExpirationDate As Date, ByVal Rate As Double, ByVal Premium As Double, ByVal IsPremiumProrated As Boolean, Optional ByVal EndorsementEffectiveDate As Date = #1/1/1900#) As Double
        If PolicyEffDate = PRISATROConstants.InvalidDate OrElse PolicyExpirationDate = PRISATROConstants.InvalidDate _
        OrElse Premium = 0.0R Then Return 0.0R

        If IsPremiumProrated Then Return Premium * Rate

        Dim numDays As Integer = CInt(Math.Abs(DateDiff(DateInterval.Day, PolicyEffDate, PolicyExpirationDate)))
        Dim calcTime As Integer = numDays
        If EndorsementEffectiveDate <> PRISATROConstants.InvalidDate Then
            calcTime = CInt(Math.Abs(DateDiff(DateInterval.Day, EndorsementEffectiveDate, PolicyExpirationDate)))
        End If

        'patch - need to add the company fee's if applicable
        Dim newPremium As Double = CommissionableWithFeeAmountFromCompany(ph, Premium)

        ' Same day-based split as the overload without a policy holder, but on the premium
        ' after any company fee is added.
        Dim dayCost As Double = newPremium / numDays
        Dim yearRate As Double = dayCost * Rate
        Return yearRate * calcTime
    End Function

    Public Function CalculateCommissionFromDownPayment(ByVal DownpaymentAmount As Double, ByVal CommissionRate As Double) As Double
        Return DownpaymentAmount * CommissionRate
    End Function

    Public Function CalculateCommissionFromDownPayment(ByVal ph As PolicyHolder, ByVal CommissionRate As Double) As Double
        Dim newDownPayment As Double = CommissionableWithFeeAmountDownPayment(ph, ph.DownPayment)
        Return newDownPayment * CommissionRate
    End Function

    Private Function CommissionableWithFeeAmountFromCompany(ByVal ph As PolicyHolder, ByVal Premium As Double) As Double
        'now we need to check whether the company pays commissions on fee's
        Dim comp As Company = modGlobal.gCache.Companies.GetCompany(ph.CompanyLinkID)
        ' A company link missing from the cache yields 0, so the commission computed from it
        ' is also 0.
        If comp Is Nothing Then Return 0.0R

        If comp.CollectCommOnFees Then
            'now check each way of paying on fees.
            If comp.CompFeeOptions = 0 Then
                Return Premium + ph.CompanyFee
            Else
                Dim feeAmount As Double = 0.0R
                Select Case ph.PaymentOption
                    Case PaymentOptions.PaidInFull
                        feeAmount = ph.CompanyFee
                    Case PaymentOptions.PaidMonthly
                        ' Monthly adds one term-month's share. For example, fee 60 on a
                        ' 12-month term adds 5.
                        feeAmount = ph.CompanyFee / ph.Policy.Term
                    Case PaymentOptions.PaidQuarterly
                        ' Quarterly only handles 12- and 6-month terms. Any other term adds no
                        ' fee.
                        If ph.Policy.Term = 12 Then
                            feeAmount = ph.CompanyFee / 3.0R
                        ElseIf ph.Policy.Term = 6 Then
                            feeAmount = ph.CompanyFee / 2.0R
                        End If
                    Case PaymentOptions.PaidSemiAnnual
                        ' Semi-annual only handles 12-, 24- and 36-month terms. Any other term
                        ' adds no fee.
                        If ph.Policy.Term = 12 Then
                            feeAmount = ph.CompanyFee / 2.0R
                        ElseIf ph.Policy.Term = 24 Then
                            feeAmount = ph.CompanyFee / 4.0R
                        ElseIf ph.Policy.Term = 36 Then
                            feeAmount = ph.CompanyFee / 6.0R
                        End If
                End Select
                Return Premium + feeAmount
            End If
        Else
            Return Premium
        End If
    End Function

    Private Function CommissionableWithFeeAmountDownPayment(ByVal ph As PolicyHolder, ByVal downpayment As Double) As Double
        'now we need to check whether the company pays commissions on fee's
        Dim comp As Company = modGlobal.gCache.Companies.GetCompany(ph.CompanyLinkID)
        ' A company link missing from the cache yields 0, so the down-payment commission is
        ' also 0.
        If comp Is Nothing Then Return 0.0R

        If comp.CollectCommOnFees Then
            Return downpayment
        Else
            Dim feeAmount As Double = 0.0R
            Select Case ph.PaymentOption
                Case PaymentOptions.PaidInFull
                    feeAmount = ph.CompanyFee
                Case PaymentOptions.PaidMonthly
                    feeAmount = ph.CompanyFee / ph.Policy.Term
                Case PaymentOptions.PaidQuarterly
                    If ph.Policy.Term = 12 Then
                        feeAmount = ph.CompanyFee / 3.0R
                    ElseIf ph.Policy.Term = 6 Then
                        feeAmount = ph.CompanyFee / 2.0R
                    End If
                Case PaymentOptions.PaidSemiAnnual
                    If ph.Policy.Term = 12 Then
                        feeAmount = ph.CompanyFee / 2.0R
                    ElseIf ph.Policy.Term = 24 Then
                        feeAmount = ph.CompanyFee / 4.0R
                    ElseIf ph.Policy.Term = 36 Then
                        feeAmount = ph.CompanyFee / 6.0R
                    End If
            End Select
            Return downpayment + feeAmount
        End If
    End Function

    <Extension()> Public Sub Delete(ByVal c As Commission, ByVal specialNote As String)
        ' An unsaved commission has no row to flag, so no note is written either.
        If c.ID < 1 Then Return
        ' The note is written before the row is flagged. If the update fails, the note still
        ' exists.
        CreateNoteForDeletingCommission(c, specialNote)

        ' This is a soft delete. The row stays in Commissions with Deleted set and the current
        ' login recorded in DeletedBy.
        Dim sql As String = "Update Commissions set Deleted = 1, DeletedBy = @LoggedOnID where comid = @comID"
        Dim s As New List(Of SqlParameter)()
        s.Add(New SqlParameter("comID", c.ID))
        s.Add(New SqlParameter("LoggedOnID", modGlobal.currentLogin.RecordID))

        Global.SqlHelper.ExecuteNonQuery(ServerConfig.ConnectionString, CommandType.Text, sql, s.ToArray)

    End Sub

    Public Sub Delete(commissionId As Integer, ByVal specialNote As String)

        ' Get all commissions with this policy id.
        Dim dt As New DataTable()
        ' The row is loaded by comID whether or not it is already flagged deleted. Calling
        ' again on a deleted commission writes another note. An unknown id matches no rows and
        ' does nothing.
        Using reader As SqlDataReader = Global.SqlHelper.ExecuteReader(ServerConfig.ConnectionString, CommandType.Text, "SELECT * FROM Commissions WITH (NOLOCK) WHERE comID = @cid", New SqlParameter("cid", commissionId))
            dt.Load(reader)
        End Using
        For Each r As DataRow In dt.Rows
            ' The row is loaded into a full Commission so the note can record its details
            ' before it is flagged.
            Dim comm As Commission = New Commission(r)
            comm.Delete(specialNote)

        Next r

    End Sub

    Private Sub CreateNoteForDeletingCommission(ByVal c As Commission, specialNote As String)
        Dim ag As Agent = modGlobal.gCache.Agents.GetAgentByID(c.AgentID)
        Dim agentName As String = String.Empty
        If (Not ag Is Nothing) Then agentName = ag.Name

        ' An AgentID of 0 or below, including the -1 used for NULL, is labelled as an agency
        ' commission.
        Dim commFor As String = If(c.AgentID > 0, "Agent Commission", "Agency Commission")
        Dim msg As String = commFor & " deleted." & vbNewLine & "Note: " & specialNote & vbNewLine & vbNewLine & "-----------------------" & vbNewLine & _
                            "Commission Raw Details:" & vbNewLine & _
                            "Transaction: " & c.Transaction & vbNewLine & _
                            "Client ID: " & c.PolicyID & vbNewLine & _
                            "Company ID: " & c.CompanyID & vbNewLine & _
                            "Agent ID: " & c.AgentID & vbNewLine & _
                            "Endorsement ID: " & c.EndorsementID & vbNewLine & _
                            "Premium: " & String.Format("{0:C}", c.Premium) & vbNewLine & _
                            "Commission: " & String.Format("{0:C}", c.Commission) & vbNewLine & _
                            "Commission Date: " & String.Format("{0:g}", c.CommissionDate) & vbNewLine & _
                            "Paid: " & If(c.CommissionPaid = True, "Yes", "No") & vbNewLine & _
                            "Is Initial Commission: " & If(c.IsInitialCommission = True, "Yes", "No") & vbNewLine

        ' The note is attached to the same client and agent as the commission, and the company
        ' is set after construction.
        Dim note As New Note(c.PolicyID, c.AgentID, msg)
        note.CompanyLinkID = c.CompanyID
        note.Save()

    End Sub

End Module

Public Module CommissionsDesktop

    ''' <summary>
    ''' The saved, not deleted commissions of a client.
    ''' </summary>
    Public Function LoadCommissions(ByVal clientID As Integer) As Commissions
        Return New Commissions(CommissionSqlDbPersistence.LoadForPolicy(CurrentIPSystem(), clientID).Where(Function(x) Not x.Deleted).ToArray())
    End Function

    ''' <summary>
    ''' The initial agency and agent commissions of a new policy.
    ''' </summary>
    Public Function NewCommissions(ByVal ph As PolicyHolder) As Commissions
        CheckgCache()
        Dim cs As New Commissions()
        cs.AddNewInitialAgencyCommission(ph, gCache.Companies.GetCompany(ph.CompanyLinkID))
        cs.AddOrUpdateInitialAgentCommissions(ph)
        Return cs
    End Function

    ''' <summary>
    ''' The saves must run before the cleanup, because cs.RemoveUnrelatedInitialCommissions reads the
    ''' database and only keeps rows for agents currently on the policy.
    ''' </summary>
    <Extension()> Public Sub SaveInitialCommissions(ByVal cs As Commissions, ph As PolicyHolder)
        If cs.InitialAgencyCommission IsNot Nothing Then
            cs.InitialAgencyCommission.SaveWebservice()
        End If
        For Each c In cs.InitialAgentCommission
            c.SaveWebservice()
        Next
        RemoveUnrelatedInitialCommissions(ph)
    End Sub

    <Extension()> Public Sub AddOrUpdateInitialAgentCommissions(ByVal cs As Commissions, ph As PolicyHolder)
        ' Both agent slots are handled on their own. An empty slot or the no-agent placeholder is
        ' skipped.
        AddOrUpdateInitialAgentCommission(cs, ph, ph.AgentLinkID, ph.AgentCommission)
        AddOrUpdateInitialAgentCommission(cs, ph, ph.AgentLinkID2, ph.AgentCommission2)
    End Sub

    Private Sub AddOrUpdateInitialAgentCommission(ByVal cs As Commissions, ph As PolicyHolder, ByVal agentID As Integer, ByVal commissionAmount As Double)
        Dim foundAgent As Agent = gCache.Agents.GetAgentByID(agentID)
        ' An unknown agent ID or the no-agent placeholder leaves existing commissions untouched.
        If foundAgent IsNot Nothing AndAlso Not foundAgent.IsNoAgentSelected Then
            Dim agentCommission = cs.AgentCommissions.FirstOrDefault(Function(x) x.AgentID = agentID AndAlso x.IsInitialCommission)
            If commissionAmount > 0 Then 'create/update initial commission
                If agentCommission Is Nothing Then 'create commission
                    agentCommission = CreateInitialAgentCommission(commissionAmount, ph, agentID)
                    If agentCommission IsNot Nothing Then
                        agentCommission.Transaction = GetTransaction(ph)
                        agentCommission.Notes = GetNote(ph)
                        cs.AgentCommissions.Add(agentCommission)
                    End If
                Else
                    'update initial commission
                    agentCommission.Commission = commissionAmount
                    ' On update the date is the bare effective date, without the time of day that
                    ' creation adds.
                    agentCommission.CommissionDate = ph.Policy.EffectiveDate
                End If
            Else 'remove initial commission
                ' A zero or negative amount zeroes the amount but keeps the row in the list, so it is
                ' still saved.
                If agentCommission IsNot Nothing Then
                    agentCommission.Commission = 0.0#
                    agentCommission.CommissionDate = ph.Policy.EffectiveDate
                End If
            End If
        End If
    End Sub

    Private Function CreateInitialAgentCommission(ByVal AgentCommission As Double, ByVal ph As PolicyHolder, ByVal agentid As Int32) As Commission
        Dim newCommission As Commission = Nothing
        If AgentCommission > 0 Then

            newCommission = New Commission
            newCommission.PolicyID = ph.RecordID
            ' For an agent row, Premium holds the policy's agency commission, not the policy
            ' premium.
            newCommission.Premium = ph.AgencyCommission
            newCommission.Transaction = String.Empty
            newCommission.Notes = String.Empty
            newCommission.Commission = AgentCommission
            newCommission.CommissionDate = New Date(ph.Policy.EffectiveDate.Year, ph.Policy.EffectiveDate.Month, ph.Policy.EffectiveDate.Day, LocalTime.Hour, LocalTime.Minute, LocalTime.Second)
            newCommission.EndorsementID = 0
            newCommission.CompanyID = ph.CompanyLinkID
            newCommission.AgentID = agentid
            newCommission.IsInitialCommission = True
        End If
        Return newCommission
    End Function

    ''' <summary>
    ''' QuoteStatus is compared case-insensitively. Any status other than RENEWAL counts as a new
    ''' policy.
    ''' </summary>
    Private Function GetTransaction(ByVal ph As PolicyHolder) As String
        Select Case ph.Policy.QuoteStatus.ToUpper
            Case "RENEWAL"
                Return "Renewal Business"
            Case Else
                Return "NEW POLICY"
        End Select
    End Function

    Private Function GetNote(ByVal ph As PolicyHolder) As String
        Select Case ph.Policy.QuoteStatus.ToUpper
            Case "RENEWAL"
                Return String.Empty
            Case Else
                Return "New policy created"
        End Select
    End Function

    Private Sub RemoveUnrelatedInitialCommissions(ph As PolicyHolder)

        Dim noAgentSelected As Agent = gCache.Agents.GetNoAgentSelected

        ' The list starts with 0 so it is never empty and agency rows (agentID 0) are never
        ' selected. For example, agents 12 and none give "NOT IN (0,12)". Under SQL's NOT IN, rows
        ' with a NULL agentID are not selected either. Only unpaid initial rows for this client
        ' match.
        Dim sql As String = "WHERE clientID = @clientID AND initialCommission <> 0 AND paid = 0 AND agentID NOT IN (0"
        sql &= AddAgentIDToRemoveInitialCommissionsQuery(ph.AgentLinkID, noAgentSelected)
        sql &= AddAgentIDToRemoveInitialCommissionsQuery(ph.AgentLinkID2, noAgentSelected)
        sql &= ")"

        Dim dt As New DataTable
        Using r As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString,
                                                                   CommandType.Text,
                                                                   "SELECT * FROM Commissions WITH (NOLOCK) " & sql,
                                        New SqlClient.SqlParameter("clientID", ph.RecordID))

            dt.Load(r)
        End Using

        For Each dr As DataRow In dt.Rows
            Dim c As New Commission(dr)
            ' Each matching row is deleted one at a time through Commission.Delete with this note.
            c.Delete("This may occur when the agents on the policy have been modified or when saving a commissioned policy paid month to month.")
        Next

    End Sub

    Private Function AddAgentIDToRemoveInitialCommissionsQuery(agentID As Integer, noAgentSelected As Agent) As String
        ' noAgentSelected must not be Nothing. Zero, negative and placeholder IDs are left out of
        ' the keep list, so their unpaid initial rows get deleted.
        If agentID > 0 AndAlso agentID <> noAgentSelected.RecordID Then
            Return "," & CStr(agentID)
        End If
        Return String.Empty
    End Function

    ''' <summary>
    ''' With includingPaidCommissions False, only rows where paid = 0 are deleted. Otherwise every
    ''' row for the client is deleted.
    ''' </summary>
    Public Sub DeleteAllCommissionsForPolicy(id As Integer, includingPaidCommissions As Boolean, specialNote As String)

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

End Module

Public Module InsPolicyDesktop

    <Extension()> Public Function CommissionableInitialTermPremium(ByVal p As InsPolicy, ByVal ph As PolicyHolder) As Double
        ' The premium comes from ph.Policy, not from this instance. The other commissionable
        ' amounts use this policy's own premiums.
        Return CommissionableWithFeeAmountFromCompany(ph, ph.Policy.InitialPremium)
    End Function

    <Extension()> Public Function CommissionableDownPayment(ByVal p As InsPolicy, ByVal ph As PolicyHolder) As Double
        Return CommissionableWithFeeAmountDownPayment(ph, ph.DownPayment)
    End Function

    Private Function CommissionableWithFeeAmountFromCompany(ByVal ph As PolicyHolder, ByVal Premium As Double) As Double
        Dim oCompany As Company = gCache.Companies.GetCompany(ph.CompanyLinkID)

        ' Without a cached company for the holder, nothing is commissionable.
        If oCompany Is Nothing Then
            Return 0.0#
        End If

        If oCompany.CollectCommOnFees <> 0 Then

            ' CompFeeOptions 0 adds the whole company fee. Option 1 adds only the share of the fee
            ' that falls in one installment. Any other option falls out of the Select with no
            ' Return, so the function yields 0.
            Select Case oCompany.CompFeeOptions
                Case 0
                    Return CDbl(Premium + ph.CompanyFee)

                Case 1
                    Dim dFeeAdjustment As Double = 0.0#

                    Select Case ph.PaymentOption
                        Case PaymentOptions.PaidInFull
                            dFeeAdjustment = CDbl(ph.CompanyFee)

                        Case PaymentOptions.PaidMonthly
                            ' Example: a fee of 60 on a 12 month monthly plan adds 5, and on a
                            ' quarterly plan adds 15. Quarterly and semiannual plans on a term not
                            ' listed add nothing.
                            dFeeAdjustment = CDbl(ph.CompanyFee / ph.Policy.Term)

                        Case PaymentOptions.PaidQuarterly
                            If ph.Policy.Term = 6 Then
                                dFeeAdjustment = CDbl(ph.CompanyFee / 2)
                            ElseIf ph.Policy.Term = 12 Then
                                dFeeAdjustment = CDbl(ph.CompanyFee / 4)
                            ElseIf ph.Policy.Term = 24 Then
                                dFeeAdjustment = CDbl(ph.CompanyFee / 6)
                            ElseIf ph.Policy.Term = 36 Then
                                dFeeAdjustment = CDbl(ph.CompanyFee / 8)
                            End If

                        Case PaymentOptions.PaidSemiAnnual
                            If ph.Policy.Term = 12 Then
                                dFeeAdjustment = CDbl(ph.CompanyFee / 2)
                            ElseIf ph.Policy.Term = 24 Then
                                dFeeAdjustment = CDbl(ph.CompanyFee / 4)
                            ElseIf ph.Policy.Term = 36 Then
                                dFeeAdjustment = CDbl(ph.CompanyFee / 6)
                            End If

                    End Select
                    Return CDbl(Premium + dFeeAdjustment)
            End Select
        Else
            Return CDbl(Premium)
        End If
    End Function

    Private Function CommissionableWithFeeAmountDownPayment(ByVal ph As PolicyHolder, ByVal downpayment As Double) As Double
        Dim oCompany As Company = gCache.Companies.GetCompany(ph.CompanyLinkID)

        If oCompany Is Nothing Then
            Return 0.0#
        End If

        ' When commission is collected on fees, the down payment counts in full. Otherwise the
        ' fee, or the fee share for one installment, is taken out. Example: a 300 down payment
        ' with a 60 fee on a 12 month quarterly plan gives 285.
        If oCompany.CollectCommOnFees <> 0 Then
            Return downpayment
        End If

        If oCompany.CollectCommOnFees = 0 Then

            Select Case oCompany.CompFeeOptions
                Case 0
                    Return CDbl(downpayment - ph.CompanyFee)

                Case 1
                    Dim dFeeAdjustment As Double = 0.0#
                    Select Case ph.PaymentOption
                        Case PaymentOptions.PaidInFull
                            dFeeAdjustment = CDbl(ph.CompanyFee)

                        Case PaymentOptions.PaidMonthly
                            dFeeAdjustment = CDbl(ph.CompanyFee / ph.Policy.Term)

                        Case PaymentOptions.PaidQuarterly
                            If ph.Policy.Term = 6 Then
                                dFeeAdjustment = CDbl(ph.CompanyFee / 2)
                            ElseIf ph.Policy.Term = 12 Then
                                dFeeAdjustment = CDbl(ph.CompanyFee / 4)
                            ElseIf ph.Policy.Term = 24 Then
                                dFeeAdjustment = CDbl(ph.CompanyFee / 6)
                            ElseIf ph.Policy.Term = 36 Then
                                dFeeAdjustment = CDbl(ph.CompanyFee / 8)
                            End If

                        Case PaymentOptions.PaidSemiAnnual
                            If ph.Policy.Term = 12 Then
                                dFeeAdjustment = CDbl(ph.CompanyFee / 2)
                            ElseIf ph.Policy.Term = 24 Then
                                dFeeAdjustment = CDbl(ph.CompanyFee / 4)
                            ElseIf ph.Policy.Term = 36 Then
                                dFeeAdjustment = CDbl(ph.CompanyFee / 6)
                            End If
                    End Select
                    Return CDbl(downpayment - dFeeAdjustment)
            End Select
        Else
            Return CDbl(downpayment = ph.CompanyFee)
        End If
    End Function

    <Extension()> Public Function FullTermPremium(ByVal p As InsPolicy) As Double
        Dim dPremiumChanges As Double = 0.0#
        ' Endorsements load by RecordID on first use only. Later calls reuse that list until the
        ' property is set again. Example: an initial premium of 1000 with changes of +200 and -50
        ' gives 1150.
        If p.Endorsements Is Nothing Then
            p.Endorsements = New Endorsements()
            For Each e As Endorsement In EndorsementSqlDbPersistence.LoadForPolicy(CurrentIPSystem(), p.RecordID)
                p.Endorsements.Add(e)
            Next
        End If

        For Each End1 As Endorsement In p.Endorsements.Items
            dPremiumChanges += End1.PremiumChange
        Next
        Dim dFullTermPremium As Double = (p.InitialPremium + dPremiumChanges)
        Return dFullTermPremium
    End Function

    ''' <summary>
    ''' Full Term Prorated Premium: Includes Prorated Premium Changes
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Extension()> Public Function FullTermProratedPremium(ByVal p As InsPolicy) As Double
        Dim dPremiumChanges As Double = 0.0#

        If p.Endorsements Is Nothing Then
            p.Endorsements = New Endorsements()
            For Each e As Endorsement In EndorsementSqlDbPersistence.LoadForPolicy(CurrentIPSystem(), p.RecordID)
                p.Endorsements.Add(e)
            Next
        End If

        For Each End1 As Endorsement In p.Endorsements.Items
            ' Each change is prorated against the policy's current effective and expiration dates,
            ' so moving those dates changes this total.
            dPremiumChanges += Endorsement.GetProratedEndorsementValue(End1.PremiumChange, End1.EndorsementDate, p.EffectiveDate, p.ExpirationDate)
        Next

        'return initial + prorate total of all endorsements
        Return dPremiumChanges + p.InitialPremium
    End Function

End Module
