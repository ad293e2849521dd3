' Holds one commission record for a policy. The row-based constructor maps a Commissions row onto
' the properties. SaveDirect writes those values back with an INSERT or UPDATE, and SaveWebservice
' sends them as a one-row table to a remote data service. Shared helpers compute commissions and
' prorated premiums from day counts between the effective, endorsement and expiration dates,
' optionally adding a company fee looked up through the global cache. Deletion is soft: a note
' describing the record is saved first, then the row is flagged as deleted with the current
' login's ID. Both save paths replace ID with the key that comes back, so a later SaveDirect
' updates the row instead of inserting it.
Imports System.Data.SqlClient
Imports PRISATRO.Utilities
Imports InsurancePro.Setup

<System.Diagnostics.DebuggerDisplay("Value = {Commission}, Inititial = {IsInitialCommission}, Premium = {Premium}, Date = {CommissionDate}")>
Partial Public Class Commission
    Implements ICloneable

    ''' <summary>
    ''' MemberwiseClone makes a shallow copy, and every field is an Integer, Double, Boolean, Date
    ''' or String, so the clone's values can change without affecting the original.
    ''' </summary>
    Public Function Clone() As Object Implements System.ICloneable.Clone
        Return DirectCast(Me.MemberwiseClone(), Commission)
    End Function

    ''' <summary>
    ''' Builds an unsaved record: ID 0 makes SaveDirect take its INSERT branch. Dates start at
    ''' Date.MinValue and strings start empty rather than Nothing.
    ''' </summary>
    Public Sub New()
        Me.ID = 0
        Me.CommissionDate = Date.MinValue
        Me.PolicyID = 0
        Me.CompanyID = 0
        Me.Transaction = String.Empty
        Me.Premium = 0.0R
        Me.Commission = 0.0R
        Me.CommissionPaid = False
        Me.CommissionReconciled = False
        Me.CommissionPaidDate = Date.MinValue
        Me.CommissionPaidCheckNumber = String.Empty
        Me.Notes = String.Empty
        Me.EndorsementID = 0
        Me.AgentID = 0
        Me.AmountPaid = 0.0R
        Me.IsInitialCommission = False
        modGlobal.CheckgCache()
    End Sub

    ''' <summary>
    ''' Maps one row from the Commissions table, using the same column names that SaveDirect writes.
    ''' The column names here must stay in step with the SQL there.
    ''' </summary>
    Public Sub New(ByVal r As System.Data.DataRow)
        modGlobal.CheckgCache()
        Me.ID = CInt(r.Item("comID"))
        Me.CommissionDate = CDate(r.Item("date"))
        Me.PolicyID = CInt(r.Item("clientID"))
        ' A NULL companyID leaves CompanyID at the Integer default of 0.
        If Not IsDBNull(r.Item("companyid")) Then Me.CompanyID = CInt(r.Item("companyID"))
        Me.Transaction = CStr(r.Item("Transaction"))
        Me.Premium = CDbl(r.Item("premium"))
        Me.Commission = CDbl(r.Item("commission"))
        Me.CommissionPaid = CBool(r.Item("paid"))
        Me.CommissionReconciled = CBool(r.Item("rec"))
        Me.CommissionPaidDate = CDate(r.Item("pdDate"))
        Me.CommissionPaidCheckNumber = DataConvert.ToString(r.Item("pdCheckNum"), String.Empty)
        Me.Notes = DataConvert.ToString(r.Item("Notes"), String.Empty)
        ' Unlike the parameterless constructor, which starts these at 0, this passes -1 as the
        ' DataConvert fallback for endID and agentID. Code that tests these IDs should allow for
        ' both values.
        Me.EndorsementID = DataConvert.ToInt32(r.Item("endID"), -1)
        Me.AgentID = DataConvert.ToInt32(r.Item("agentID"), -1)
        Me.AmountPaid = DataConvert.ToDouble(r.Item("pdAmount"), 0.0R)
        If IsDBNull(r.Item("initialCommission")) Then
            Me.IsInitialCommission = False
        Else
            ' Any nonzero stored value counts as an initial commission, so 1 and -1 both read as
            ' True.
            Me.IsInitialCommission = CBool(Not (0 = r.Item("initialCommission")))
        End If
    End Sub

    ''' <summary>
    ''' Returns the commission earned over the covered days. When IsPremiumProrated is set, Premium
    ''' is already the covered amount and is just multiplied by Rate. Otherwise the daily commission
    ''' is multiplied by the number of days covered. Example: 360 policy days, an endorsement 90
    ''' days before expiration, premium 1200 and rate 0.1 give 1200/360 × 0.1 × 90 = 30. Without an
    ''' endorsement, calcTime equals numDays and the result is 120.
    ''' </summary>
    Public Shared Function CalculateCommission(ByVal PolicyEffDate As Date, ByVal PolicyExpirationDate As Date, ByVal Rate As Double, ByVal Premium As Double, ByVal IsPremiumProrated As Boolean, Optional ByVal EndorsementEffectiveDate As Date = #1/1/1900#) As Double
        ' An invalid policy date or a zero premium short-circuits to 0 before any division by the
        ' day count.
        If PolicyEffDate = PRISATROConstants.InvalidDate OrElse PolicyExpirationDate = PRISATROConstants.InvalidDate OrElse Premium = 0.0R Then Return 0.0R
        If IsPremiumProrated Then Return Premium * Rate

        ' Math.Abs makes the day count independent of which date is passed first.
        Dim numDays As Integer = CInt(Math.Abs(DateDiff(DateInterval.Day, PolicyEffDate, PolicyExpirationDate)))
        Dim calcTime As Integer = numDays
        ' Only a date other than InvalidDate switches the charged span to run from the endorsement
        ' to expiration.
        If EndorsementEffectiveDate <> PRISATROConstants.InvalidDate Then
            calcTime = CInt(Math.Abs(DateDiff(DateInterval.Day, EndorsementEffectiveDate, PolicyExpirationDate)))
        End If
        Dim dayCost As Double = Premium / numDays
        Dim yearRate As Double = dayCost * Rate
        Return yearRate * calcTime
    End Function

    ''' <summary>
    ''' Same day-based calculation as the overload above, except that the premium first goes through
    ''' CommissionableWithFeeAmountFromCompany. If the policy holder's company is not in the cache,
    ''' that helper returns 0, and so does this method.
    ''' </summary>
    Public Shared Function CalculateCommission(ByVal ph As PolicyHolder, ByVal PolicyEffDate As Date, ByVal PolicyExpirationDate As Date, ByVal Rate As Double, ByVal Premium As Double, ByVal IsPremiumProrated As Boolean, Optional ByVal EndorsementEffectiveDate As Date = #1/1/1900#) As Double
        If PolicyEffDate = PRISATROConstants.InvalidDate OrElse PolicyExpirationDate = PRISATROConstants.InvalidDate _
        OrElse Premium = 0.0R Then Return 0.0R

        ' The prorated shortcut returns before the fee adjustment, so no company fee is added in
        ' that case.
        If IsPremiumProrated Then Return Premium * Rate

        Dim numDays As Integer = CInt(Math.Abs(DateDiff(DateInterval.Day, PolicyEffDate, PolicyExpirationDate)))
        Dim calcTime As Integer = numDays
        If EndorsementEffectiveDate <> PRISATROConstants.InvalidDate Then
            calcTime = CInt(Math.Abs(DateDiff(DateInterval.Day, EndorsementEffectiveDate, PolicyExpirationDate)))
        End If

        'patch - need to add the company fee's if applicable
        Dim newPremium As Double = CommissionableWithFeeAmountFromCompany(ph, Premium)

        ' The adjusted premium, including any fee share, is spread over the full policy days and
        ' charged only for calcTime days.
        Dim dayCost As Double = newPremium / numDays
        Dim yearRate As Double = dayCost * Rate
        Return yearRate * calcTime
    End Function

    ''' <summary>
    ''' Plain product of the two inputs, for example a 200 down payment at rate 0.15 gives 30.
    ''' </summary>
    Public Shared Function CalculateCommissionFromDownPayment(ByVal DownpaymentAmount As Double, ByVal CommissionRate As Double) As Double
        Return DownpaymentAmount * CommissionRate
    End Function

    ''' <summary>
    ''' Uses the policy holder's own DownPayment after the fee adjustment in
    ''' CommissionableWithFeeAmountDownPayment, then applies the rate.
    ''' </summary>
    Public Shared Function CalculateCommissionFromDownPayment(ByVal ph As PolicyHolder, ByVal CommissionRate As Double) As Double
        Dim newDownPayment As Double = CommissionableWithFeeAmountDownPayment(ph, ph.DownPayment)
        Return newDownPayment * CommissionRate
    End Function

    ''' <summary>
    ''' Adds to the premium the part of the company fee that commission is paid on. The company
    ''' comes from the global cache by the policy holder's CompanyLinkID.
    ''' </summary>
    Private Shared Function CommissionableWithFeeAmountFromCompany(ByVal ph As PolicyHolder, ByVal Premium As Double) As Double
        'now we need to check whether the company pays commissions on fee's
        Dim comp As Company = modGlobal.gCache.Companies.GetCompany(ph.CompanyLinkID)
        If comp Is Nothing Then Return 0.0R

        ' When the company does not collect commission on fees, the premium passes through
        ' unchanged.
        If comp.CollectCommOnFees Then
            'now check each way of paying on fees.
            If comp.CompFeeOptions = 0 Then
                ' Fee option 0 adds the whole company fee regardless of the payment option.
                Return Premium + ph.CompanyFee
            Else
                Dim feeAmount As Double = 0.0R
                ' For other fee options, the fee is split according to the payment option and
                ' policy term. Example: monthly payment, term 12 and fee 60 add 5, so a 1200
                ' premium becomes 1205. A quarterly or semi-annual term not listed below, or a
                ' payment option not listed, leaves feeAmount at 0.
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
                Return Premium + feeAmount
            End If
        Else
            Return Premium
        End If
    End Function

    ''' <summary>
    ''' Applies a company fee share to a down payment, using the same per-payment-option division
    ''' table as the premium helper above. A company missing from the cache makes the result 0.
    ''' </summary>
    Private Shared Function CommissionableWithFeeAmountDownPayment(ByVal ph As PolicyHolder, ByVal downpayment As Double) As Double
        'now we need to check whether the company pays commissions on fee's
        Dim comp As Company = modGlobal.gCache.Companies.GetCompany(ph.CompanyLinkID)
        If comp Is Nothing Then Return 0.0R

        If comp.CollectCommOnFees Then
            Return downpayment
        Else
            ' The fee share is chosen exactly as in CommissionableWithFeeAmountFromCompany.
            ' Unlisted payment options or terms add nothing.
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

    ''' <summary>
    ''' Scales the total premium by covered days over policy days, i.e. TotalPremium × calcTime /
    ''' numDays. Example: 1200 over 360 days with an endorsement 90 days before expiration gives
    ''' 300. With InvalidDate as the endorsement date, the full 1200 is returned.
    ''' </summary>
    Public Shared Function CalculateProratedPremium(ByVal PolicyEffDate As Date, ByVal PolicyExpirationDate As Date, ByVal EndorsementEffectiveDate As Date, ByVal TotalPremium As Double) As Double
        If PolicyEffDate = PRISATROConstants.InvalidDate OrElse PolicyExpirationDate = PRISATROConstants.InvalidDate _
        OrElse TotalPremium = 0.0R Then Return 0.0R

        'obtain calculation variables
        Dim numDays As Integer = CInt(Math.Abs(DateDiff(DateInterval.Day, PolicyEffDate, PolicyExpirationDate)))
        Dim calcTime As Integer = numDays
        If EndorsementEffectiveDate <> PRISATROConstants.InvalidDate Then calcTime = CInt(Math.Abs(DateDiff(DateInterval.Day, EndorsementEffectiveDate, PolicyExpirationDate)))

        'calulcate premium values
        Dim dayCost As Double = TotalPremium / numDays
        Return calcTime * dayCost
    End Function

    ''' <summary>
    ''' Inverse of CalculateProratedPremium for the same dates: it divides by the covered days and
    ''' multiplies by the policy days. Example: 300 over 90 covered days of a 360-day policy gives
    ''' 1200.
    ''' </summary>
    Public Shared Function CalculateTotalPremium(ByVal PolicyEffDate As Date, ByVal PolicyExpirationDate As Date, ByVal EndorsementEffectiveDate As Date, ByVal ProratedPremium As Double) As Double
        If PolicyEffDate = PRISATROConstants.InvalidDate OrElse PolicyExpirationDate = PRISATROConstants.InvalidDate _
        OrElse ProratedPremium = 0.0R Then Return 0.0R

        'obtain calculation variables
        Dim numDays As Integer = CInt(Math.Abs(DateDiff(DateInterval.Day, PolicyEffDate, PolicyExpirationDate)))
        Dim calcTime As Integer = numDays
        If EndorsementEffectiveDate <> PRISATROConstants.InvalidDate Then calcTime = CInt(Math.Abs(DateDiff(DateInterval.Day, EndorsementEffectiveDate, PolicyExpirationDate)))

        'calulcate premium values
        Dim dayCost As Double = ProratedPremium / calcTime
        Return numDays * dayCost
    End Function

    ''' <summary>
    ''' Writes this record through SqlHelper and then sets ID from the scalar the batch returns. For
    ''' an insert, that is the new identity value. For an update, it is the existing comID echoed
    ''' back.
    ''' </summary>
    Public Sub SaveDirect()
        'This Function will Save any Commission info
        Dim sql As String = String.Empty

        Dim s As New List(Of SqlParameter)

        ' An ID below 1 means the record has never been saved. Once this method runs, ID holds the
        ' new key, and a second call takes the UPDATE branch.
        If Me.ID < 1 Then
            sql = "INSERT INTO [Commissions] " & _
                  "([date],[clientID],[companyID],[Transaction],[premium],[commission],[paid],[rec],[pdDate],[pdCheckNum],[Notes],[endID],[agentID],[pdAmount],[initialCommission]) " & _
                  "VALUES (@date,@clientID,@companyID,@tran,@premium,@commission,@paid,@rec,@pdDate,@pdCheckNum,@Notes,@endID,@agentID,@pdAmount,@initialCommission);" & _
                  "SELECT @@IDENTITY;"
        Else
            sql = "UPDATE [Commissions] SET " & _
                  "[date] = @date,[clientID] = @clientID,[companyID] = @companyID,[Transaction] = @tran,[premium] = @premium,[commission] = @commission," & _
                  "[paid] = @paid,[rec] = @rec,[pdDate] = @pdDate,[pdCheckNum] = @pdCheckNum,[Notes] = @Notes,[endID] = @endID,[agentID] = @agentID,[pdAmount]=@pdAmount, " & _
                  "initialCommission = @initialCommission " & _
                  "WHERE comID = @comID;" & _
                  "SELECT @comID;"

            ' comID is only needed by the UPDATE's WHERE clause and its final SELECT, so it is
            ' added only in this branch.
            s.Add(New SqlParameter("comID", Me.ID))
        End If

        ' These parameters are shared by both statements. Deleted and DeletedBy are not written
        ' here, because Delete manages them separately.
        s.Add(New SqlParameter("date", Me.CommissionDate))
        s.Add(New SqlParameter("clientID", Me.PolicyID))
        s.Add(New SqlParameter("companyID", Me.CompanyID))
        s.Add(New SqlParameter("tran", Me.Transaction))
        s.Add(New SqlParameter("premium", Me.Premium))
        s.Add(New SqlParameter("commission", Me.Commission))
        s.Add(New SqlParameter("paid", Me.CommissionPaid))
        s.Add(New SqlParameter("rec", Me.CommissionReconciled))
        s.Add(New SqlParameter("pdDate", Me.CommissionPaidDate))
        s.Add(New SqlParameter("pdCheckNum", Me.CommissionPaidCheckNumber))
        s.Add(New SqlParameter("Notes", Me.Notes))
        s.Add(New SqlParameter("endID", Me.EndorsementID))
        s.Add(New SqlParameter("agentID", Me.AgentID))
        s.Add(New SqlParameter("pdAmount", Me.AmountPaid))
        s.Add(New SqlParameter("initialCommission", Me.IsInitialCommission))

        ' ExecuteScalar returns the first column of the first row, which is the identity or comID
        ' from the trailing SELECT. CInt converts it back into ID.
        Me.ID = CInt(Global.SqlHelper.ExecuteScalar(ServerConfig.ConnectionString, CommandType.Text, sql, s.ToArray))
    End Sub

    ''' <summary>
    ''' Saves through the remote data service instead of a direct connection. The record is packed
    ''' into a one-row DataTable named Commissions, with the same column names as the database.
    ''' </summary>
    Public Sub SaveWebservice()
        'build up the data table 
        Dim dt As New DataTable("Commissions")
        dt.Columns.Add(New DataColumn("ID", GetType(Int32)))
        dt.Columns.Add(New DataColumn("date", GetType(Date)))
        dt.Columns.Add(New DataColumn("clientID", GetType(Int32)))
        dt.Columns.Add(New DataColumn("companyID", GetType(Int32)))
        dt.Columns.Add(New DataColumn("Transaction", GetType(String)))
        dt.Columns.Add(New DataColumn("premium", GetType(Double)))
        dt.Columns.Add(New DataColumn("commission", GetType(Double)))
        dt.Columns.Add(New DataColumn("paid", GetType(Boolean)))
        dt.Columns.Add(New DataColumn("rec", GetType(Boolean)))
        dt.Columns.Add(New DataColumn("pdDate", GetType(Date)))
        dt.Columns.Add(New DataColumn("pdCheckNum", GetType(String)))
        dt.Columns.Add(New DataColumn("Notes", GetType(String)))
        dt.Columns.Add(New DataColumn("endID", GetType(Int32)))
        dt.Columns.Add(New DataColumn("agentID", GetType(Int32)))
        dt.Columns.Add(New DataColumn("pdAmount", GetType(Double)))
        dt.Columns.Add(New DataColumn("initialCommission", GetType(Boolean)))
        ' This extra column is sent as False, so a record saved this way is always marked as not
        ' deleted.
        dt.Columns.Add(New DataColumn("deleted", GetType(Boolean)))

        Dim row As DataRow = dt.NewRow
        ' DataTable column lookup ignores case when the name is unique, so "id" resolves to the
        ' "ID" column defined above.
        row.Item("id") = Me.ID
        row.Item("date") = Me.CommissionDate
        row.Item("clientID") = Me.PolicyID
        row.Item("companyID") = Me.CompanyID
        row.Item("Transaction") = Me.Transaction
        row.Item("premium") = Me.Premium
        row.Item("commission") = Me.Commission
        row.Item("paid") = Me.CommissionPaid
        row.Item("rec") = Me.CommissionReconciled
        row.Item("pdDate") = Me.CommissionPaidDate
        row.Item("pdCheckNum") = Me.CommissionPaidCheckNumber
        row.Item("Notes") = Me.Notes
        row.Item("endID") = Me.EndorsementID
        row.Item("agentID") = Me.AgentID
        row.Item("pdAmount") = Me.AmountPaid
        row.Item("initialCommission") = Me.IsInitialCommission
        row.Item("deleted") = False

        dt.Rows.Add(row)

        ' The service endpoint depends on IsTestOrDeveloperMachine. SaveCommission receives the
        ' auth token, the server configuration as XML and the table, and returns the key that
        ' becomes ID.
        Dim d As IPServicesData.Data = WebReferenceHelper.GetIPDataAPI(modGlobal.IsTestOrDeveloperMachine())
        Me.ID = d.SaveCommission(modGlobal.IPSERVICES_AUTH, ServerConfig.ToXML(), dt)
        d.Dispose()
    End Sub

#Region " Delete Shared "

    ''' <summary>
    ''' Does nothing for a record that has never been saved. Otherwise it writes the audit note
    ''' first and then flags the row, so an exception while saving the note leaves the row
    ''' unflagged.
    ''' </summary>
    Public Sub Delete(ByVal specialNote As String)
        If Me.ID < 1 Then Return
        CreateNoteForDeletingCommission(specialNote)

        ' The row is kept and only marked, with the current login's RecordID stored in DeletedBy.
        Dim sql As String = "Update Commissions set Deleted = 1, DeletedBy = @LoggedOnID where comid = @comID"
        Dim s As New List(Of SqlParameter)()
        s.Add(New SqlParameter("comID", Me.ID))
        s.Add(New SqlParameter("LoggedOnID", modGlobal.currentLogin.RecordID))

        Global.SqlHelper.ExecuteNonQuery(ServerConfig.ConnectionString, CommandType.Text, sql, s.ToArray)

    End Sub

    ''' <summary>
    ''' Loads the matching Commissions rows by comID, rebuilds each one through the DataRow
    ''' constructor, and soft-deletes each through the instance Delete so that a note is written for
    ''' every row. If no row matches, nothing happens.
    ''' </summary>
    Public Shared Sub Delete(commissionId As Integer, ByVal specialNote As String)

        ' Get all commissions with this policy id.
        Dim dt As New DataTable()
        ' The NOLOCK hint reads without waiting on other transactions' locks. The reader is closed
        ' by the Using block once DataTable.Load has copied the rows.
        Using reader As SqlDataReader = Global.SqlHelper.ExecuteReader(ServerConfig.ConnectionString, CommandType.Text, "SELECT * FROM Commissions WITH (NOLOCK) WHERE comID = @cid", New SqlParameter("cid", commissionId))
            dt.Load(reader)
        End Using
        For Each r As DataRow In dt.Rows
            Dim comm As Commission = New Commission(r)
            comm.Delete(specialNote)

        Next r

    End Sub

    ''' <summary>
    ''' Builds a plain-text audit note listing the record's raw values and the caller's special
    ''' note. The note is attached to the policy, agent and company of the commission being deleted.
    ''' </summary>
    Private Sub CreateNoteForDeletingCommission(specialNote As String)
        Dim ag As Agent = modGlobal.gCache.Agents.GetAgentByID(Me.AgentID)
        Dim agentName As String = String.Empty
        If (Not ag Is Nothing) Then agentName = ag.Name

        ' An AgentID of 0 or below, which includes the -1 fallback from the DataRow constructor,
        ' is labelled as an agency commission.
        Dim commFor As String = If(Me.AgentID > 0, "Agent Commission", "Agency Commission")
        Dim msg As String = commFor & " deleted." & vbNewLine & "Note: " & specialNote & vbNewLine & vbNewLine & "-----------------------" & vbNewLine & _
                            "Commission Raw Details:" & vbNewLine & _
                            "Transaction: " & Me.Transaction & vbNewLine & _
                            "Client ID: " & Me.PolicyID & vbNewLine & _
                            "Company ID: " & Me.CompanyID & vbNewLine & _
                            "Agent ID: " & Me.AgentID & vbNewLine & _
                            "Endorsement ID: " & Me.EndorsementID & vbNewLine & _
                            "Premium: " & String.Format("{0:C}", Me.Premium) & vbNewLine & _
                            "Commission: " & String.Format("{0:C}", Me.Commission) & vbNewLine & _
                            "Commission Date: " & String.Format("{0:g}", Me.CommissionDate) & vbNewLine & _
                            "Paid: " & If(Me.CommissionPaid = True, "Yes", "No") & vbNewLine & _
                            "Is Initial Commission: " & If(Me.IsInitialCommission = True, "Yes", "No") & vbNewLine

        ' The note takes PolicyID and AgentID from this record. CompanyLinkID is set separately
        ' before saving.
        Dim note As New Note(Me.PolicyID, Me.AgentID, msg, False)
        note.CompanyLinkID = Me.CompanyID
        note.Save()

    End Sub

#End Region

#Region " Properties "

    ''' <summary>
    ''' Database key from comID. A value below 1 means unsaved, which both SaveDirect and Delete
    ''' depend on.
    ''' </summary>
    Private _ID As Integer

    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal Value As Integer)
            _ID = Value
        End Set
    End Property

    Private _date As Date
    Public Property CommissionDate() As Date
        Get
            Return _date
        End Get
        Set(ByVal Value As Date)
            _date = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored in and read from the clientID column, not a column named after the policy.
    ''' </summary>
    Private _PolicyID As Integer
    Public Property PolicyID() As Integer
        Get
            Return _PolicyID
        End Get
        Set(ByVal Value As Integer)
            _PolicyID = Value
        End Set
    End Property

    Private _CompanyID As Integer
    Public Property CompanyID() As Integer
        Get
            Return _CompanyID
        End Get
        Set(ByVal Value As Integer)
            _CompanyID = Value
        End Set
    End Property

    Private _Transaction As String
    ''' <summary>
    ''' Null or empty input becomes String.Empty, and anything longer than 200 characters is cut to
    ''' its first 200. For example, a 250-character value keeps characters 0 to 199.
    ''' </summary>
    Public Property [Transaction]() As String
        Get
            Return _Transaction
        End Get
        Set(ByVal Value As String)
            If String.IsNullOrEmpty(Value) Then
                _Transaction = String.Empty
            Else
                If Value.Length > 200 Then
                    _Transaction = Value.Substring(0, 200)
                Else
                    _Transaction = Value
                End If
            End If
        End Set
    End Property

    Private _Premium As Double

    Public Property Premium() As Double
        Get
            Return _Premium
        End Get
        Set(ByVal Value As Double)
            _Premium = Value
        End Set
    End Property

    Private _Commission As Double

    Public Property Commission() As Double
        Get
            Return _Commission
        End Get
        Set(ByVal Value As Double)
            _Commission = Value
        End Set
    End Property

    Private _CommissionPaid As Boolean

    Public Property CommissionPaid() As Boolean
        Get
            Return _CommissionPaid
        End Get
        Set(ByVal Value As Boolean)
            _CommissionPaid = Value
        End Set
    End Property

    Private _CommissionReconciled As Boolean

    Public Property CommissionReconciled() As Boolean
        Get
            Return _CommissionReconciled
        End Get
        Set(ByVal Value As Boolean)
            _CommissionReconciled = Value
        End Set
    End Property

    Private _CommissionPaidDate As Date
    Public Property CommissionPaidDate() As Date
        Get
            Return _CommissionPaidDate
        End Get
        Set(ByVal Value As Date)
            _CommissionPaidDate = Value
        End Set
    End Property

    Private _CommissionPaidCheckNumber As String
    ''' <summary>
    ''' Uses the same rule as Transaction: Nothing becomes empty, and values are truncated to 200
    ''' characters.
    ''' </summary>
    Public Property CommissionPaidCheckNumber() As String
        Get
            Return _CommissionPaidCheckNumber
        End Get
        Set(ByVal Value As String)
            If String.IsNullOrEmpty(Value) Then
                _CommissionPaidCheckNumber = String.Empty
            Else
                If Value.Length > 200 Then
                    _CommissionPaidCheckNumber = Value.Substring(0, 200)
                Else
                    _CommissionPaidCheckNumber = Value
                End If
            End If
        End Set
    End Property

    Private _Notes As String
    ''' <summary>
    ''' Unlike Transaction, there is no length limit or null handling here, so Nothing can be stored
    ''' if a caller assigns it.
    ''' </summary>
    Public Property Notes() As String
        Get
            Return _Notes
        End Get
        Set(ByVal Value As String)
            _Notes = Value
        End Set
    End Property

    Private _EndorsementID As Integer
    Public Property EndorsementID() As Integer
        Get
            Return _EndorsementID
        End Get
        Set(ByVal Value As Integer)
            _EndorsementID = Value
        End Set
    End Property

    Private _AgentID As Integer
    Public Property AgentID() As Integer
        Get
            Return _AgentID
        End Get
        Set(ByVal Value As Integer)
            _AgentID = Value
        End Set
    End Property

    Private _AmountPaid As Double
    Public Property AmountPaid() As Double
        Get
            Return _AmountPaid
        End Get
        Set(ByVal Value As Double)
            _AmountPaid = Value
        End Set
    End Property

    Private _InitialCommission As Boolean
    ''' <summary>
    ''' Saved as the initialCommission column. The DataRow constructor reads any nonzero stored
    ''' value as True.
    ''' </summary>
    Public Property IsInitialCommission() As Boolean
        Get
            Return _InitialCommission
        End Get
        Set(ByVal value As Boolean)
            _InitialCommission = value
        End Set
    End Property

    Private _Deleted As Boolean
    ''' <summary>
    ''' Not set by either constructor and not written by SaveDirect. The soft delete updates the
    ''' database column directly without changing this property.
    ''' </summary>
    Public Property Deleted() As Boolean
        Get
            Return _Deleted
        End Get
        Set(ByVal value As Boolean)
            _Deleted = value
        End Set
    End Property

    Private _DeletedBy As Integer
    ''' <summary>
    ''' Likewise not loaded or saved by this class. Delete writes the current login's RecordID to
    ''' the column directly.
    ''' </summary>
    Public Property DeletedBy() As Integer
        Get
            Return _DeletedBy
        End Get
        Set(ByVal value As Integer)
            _DeletedBy = value
        End Set
    End Property


#End Region

End Class
