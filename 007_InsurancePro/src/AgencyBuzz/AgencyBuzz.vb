' Sends a policy holder's contact and policy data to the AgencyBuzz web service and records the
' IDs that the service returns. SaveToAgencyBuzz is the entry point: it builds the contact fields
' and calls fn_InsertOrUpdateContact, storing the returned contact GUID on the holder. It then
' calls InsertUpdateABPolicy, InsertOrUpdatePolicyContacts, UpdateAgencyBuzzLOBStatus and
' UpdatePolicyStatus in that order, because the later calls read the contact GUID and the
' AgencyBuzz policy ID written by the earlier ones. Each helper creates its own api26 client and
' passes the configured login and password. AgencyBuzzCompanyID is a separate holder for company
' fields.
Namespace AgencyBuzz

    Public Module AgencyBuzz

        ''' <summary>
        ''' Uppercases PolicyType and strips its spaces, so "Home Owners" matches "HOMEOWNERS".
        ''' Returns True only for the listed policy types, and only when the first driver, person or
        ''' insured has a non-empty first name, last name and email. For example, an auto policy
        ''' with no drivers returns False, and so does a health policy whose first person has no
        ''' email.
        ''' </summary>
        Public Function IsPolicyAgencyBuzzEligible(ByVal ph As PolicyHolder) As Boolean
            Select Case ph.PolicyType.ToUpper().Replace(" ", String.Empty)
                Case "AUTO", "MOTORCYCLE"
                    ' The count test comes first, and OrElse short-circuits, so Drivers(0) is read
                    ' only when at least one driver exists.
                    Dim dP As AUPolicy = TryCast(ph.Policy, AUPolicy)
                    If dP.Drivers.Count < 1 OrElse
                        String.IsNullOrEmpty(dP.Drivers(0).FirstName) OrElse
                        String.IsNullOrEmpty(dP.Drivers(0).LastName) OrElse
                        String.IsNullOrEmpty(dP.Drivers(0).EmailAddress) Then Return False
                Case "HOMEOWNER", "HOMEOWNERS"
                    ' Homeowner policies carry a single Insured object rather than a list, so
                    ' there is no count check.
                    Dim dP As HOPolicy = TryCast(ph.Policy, HOPolicy)
                    If String.IsNullOrEmpty(dP.Insured.FirstName) OrElse
                        String.IsNullOrEmpty(dP.Insured.LastName) OrElse
                        String.IsNullOrEmpty(dP.Insured.EmailAddress) Then Return False
                Case "HEALTH"
                    Dim dP As HEALTHPolicy = TryCast(ph.Policy, HEALTHPolicy)
                    If dP.Persons.Count < 1 OrElse
                        String.IsNullOrEmpty(dP.Persons(0).FirstName) OrElse
                        String.IsNullOrEmpty(dP.Persons(0).LastName) OrElse
                        String.IsNullOrEmpty(dP.Persons(0).EmailAddress) Then Return False
                Case "LIFE"
                    Dim dP As LIFEPolicy = TryCast(ph.Policy, LIFEPolicy)
                    If dP.Persons.Count < 1 OrElse
                        String.IsNullOrEmpty(dP.Persons(0).FirstName) OrElse
                        String.IsNullOrEmpty(dP.Persons(0).LastName) OrElse
                        String.IsNullOrEmpty(dP.Persons(0).EmailAddress) Then Return False
                ' Every other policy type, COMMERCIAL for instance, is never eligible.
                Case Else
                    Return False
            End Select
            Return True
        End Function

        Public Sub SaveToAgencyBuzz(ByVal ph As PolicyHolder)
            ' gCache is checked before the agent and location lookups below read from it.
            CheckgCache()
            Try
                ' The whole sync is skipped when no AgencyBuzz login is configured or when the
                ' holder's own Insured has no email address.
                If Not String.IsNullOrEmpty(IntegrationOptions.AgencyBuzzLogin) AndAlso
                    Not String.IsNullOrEmpty(ph.Insured.EmailAddress) Then
                    ' If the agent is not found, 0 is sent as the AgencyBuzz agent ID.
                    Dim _ag = gCache.Agents.GetAgentByID(ph.AgentLinkID)
                    Dim _ABAgentID As Integer = 0
                    If Not _ag Is Nothing Then
                        _ABAgentID = _ag.AgencyBuzzID
                    End If

                    Dim AB As AgencyBuzzBridge.api26 = WebReferenceHelper.GetAgencyBuzzApi(IsTestOrDeveloperMachine)
                    Dim str As String
                    Dim abAddress1 As String = String.Empty
                    Dim abAddress2 As String = String.Empty
                    Dim abCity As String = String.Empty
                    Dim abState As String = String.Empty
                    Dim abZip As String = String.Empty
                    Dim abOccupation As String = String.Empty
                    ' The mailing address is used when MailingAddress1 is non-blank after
                    ' trimming; otherwise the physical address is used. All five address fields
                    ' come from the same source, so the two addresses are never mixed.
                    If ph.Insured.MailingAddress1.Trim.Length > 0 Then
                        abAddress1 = ph.Insured.MailingAddress1
                        abAddress2 = ph.Insured.MailingAddress2
                        abCity = ph.Insured.MailingCity
                        abState = ph.Insured.MailingState
                        abZip = ph.Insured.MailingZipCode
                    Else
                        abAddress1 = ph.Insured.Address1
                        abAddress2 = ph.Insured.Address2
                        abCity = ph.Insured.City
                        abState = ph.Insured.State
                        abZip = ph.Insured.ZipCode
                    End If

                    Dim abFirstName As String = String.Empty
                    Dim abLastName As String = String.Empty
                    ' 1/1/1900 stays as the birth date whenever no person with a first name is
                    ' found.
                    Dim abDOB As Date = CDate("1/1/1900")
                    ' The holder's Insured name is preferred. When its first name is empty, the
                    ' first person on the type-specific policy is used instead.
                    If ph.Insured.FirstName.Length > 0 Then
                        abFirstName = ph.Insured.FirstName
                        abLastName = ph.Insured.LastName
                        abDOB = ph.Insured.DOB
                        abOccupation = ph.Insured.Occupation
                    Else
                        ' Health and life fallbacks supply only names, so the DOB stays at
                        ' 1/1/1900 and occupation stays empty. Unlisted policy types leave the
                        ' name fields empty.
                        Select Case ph.PolicyType.ToUpper().Replace(" ", String.Empty)
                            Case "AUTO", "MOTORCYCLE"
                                Dim dP As AUPolicy = TryCast(ph.Policy, AUPolicy)
                                If dP.Drivers.Count > 0 Then
                                    abFirstName = dP.Drivers(0).FirstName
                                    abLastName = dP.Drivers(0).LastName
                                    abDOB = dP.Drivers(0).DOB
                                    abOccupation = dP.Drivers(0).Occupation
                                End If
                            Case "HOMEOWNER", "HOMEOWNERS"
                                Dim dP As HOPolicy = TryCast(ph.Policy, HOPolicy)
                                If dP.Insured.FirstName.Length > 0 Then
                                    abFirstName = dP.Insured.FirstName
                                    abLastName = dP.Insured.LastName
                                    abDOB = dP.Insured.DOB
                                    abOccupation = dP.Insured.Occupation
                                End If
                            Case "HEALTH"
                                Dim dP As HEALTHPolicy = TryCast(ph.Policy, HEALTHPolicy)
                                If dP.Persons.Count > 0 Then
                                    abFirstName = dP.Persons.Item(0).FirstName
                                    abLastName = dP.Persons.Item(0).LastName
                                End If
                            Case "LIFE"
                                Dim dP As LIFEPolicy = TryCast(ph.Policy, LIFEPolicy)
                                If dP.Persons.Count > 0 Then
                                    abFirstName = dP.Persons.Item(0).FirstName
                                    abLastName = dP.Persons.Item(0).LastName
                                End If
                        End Select
                    End If

                    Dim _abguid As String = String.Empty
                    ' The stored contact GUID is sent only when one is set; otherwise an empty
                    ' string is sent.
                    If ph.AgencyBuzzID <> Guid.Empty Then
                        _abguid = ph.AgencyBuzzID.ToString()
                    End If
                    Dim _abLocID As Integer = 0
                    ' The location is looked up only for a positive AgencyLinkID. A missing
                    ' location leaves 0.
                    If ph.AgencyLinkID > 0 Then
                        Dim _loc As AgencyLocation = CType(gCache.AgencyLocations(ph.AgencyLinkID), AgencyLocation)
                        If Not _loc Is Nothing Then _abLocID = _loc.AgencyBuzzLocationID
                    End If
                    Dim _abEmailStatus As Integer = 0
                    ' Maps the status text to the service's codes: Active 0, Soft Bounce 1,
                    ' Inactive 10, Opt-Out 100. Blank or unknown text gives 0. The comparison is
                    ' case-sensitive after trimming, so "opt-out" gives 0, not 100.
                    If ph.EmailStatus IsNot Nothing AndAlso ph.EmailStatus.Trim <> String.Empty Then
                        Select Case ph.EmailStatus.Trim()
                            Case "Active"
                                _abEmailStatus = 0
                                Exit Select
                            Case "Soft Bounce"
                                _abEmailStatus = 1
                                Exit Select
                            Case "Inactive"
                                _abEmailStatus = 10
                                Exit Select
                            Case "Opt-Out"
                                _abEmailStatus = 100
                                Exit Select
                            Case Else
                                _abEmailStatus = 0
                                Exit Select
                        End Select
                    End If

                    Dim _abAnniversary As String = String.Empty
                    ' The anniversary is sent as text only when it falls after 1/1/1900; otherwise
                    ' an empty string is sent.
                    If ph.Anniversary > Date.Parse("1/1/1900") AndAlso
                        Not String.IsNullOrEmpty(ph.Anniversary.ToString) Then _abAnniversary = ph.Anniversary.ToString
                    ' The arguments are positional, so any change must follow the service's
                    ' parameter order exactly.
                    str = AB.fn_InsertOrUpdateContact(IntegrationOptions.AgencyBuzzLogin, IntegrationOptions.AgencyBuzzPassword,
                                                        _abguid, String.Empty, abFirstName, abLastName, ph.ApplicantName, ph.Insured.BusinessName,
                                                        abOccupation, abAddress1, abAddress2, abCity, abState, abZip, String.Empty,
                                                        ph.Insured.Phone, 0, ph.Insured.CellPhone, 2, ph.Insured.WorkPhone, 1,
                                                        ph.Insured.EmailAddress, abDOB, _abAnniversary, String.Empty, String.Empty,
                                                        ph.ReferralSource, _abEmailStatus, 1033,
                                                        String.Empty, _ABAgentID, _abLocID, False)
                    ' A response starting with ERROR, in any case, clears the holder's contact
                    ' link and throws. The outer Catch logs it, so none of the follow-up policy
                    ' calls run.
                    If str.ToUpper.StartsWith("ERROR") Then
                        ph.AgencyBuzzID = Guid.Empty
                        Throw New System.Exception(str)
                    End If

                    ' Any response other than TRUE is treated as the GUID of a newly created
                    ' contact. AgencyBuzzPolicyID is reset to 0 so that InsertUpdateABPolicy sends
                    ' an empty policy ID.
                    If str.ToUpper <> "TRUE" Then
                        Try
                            ph.AgencyBuzzID = New Guid(str)
                            ph.Policy.AgencyBuzzPolicyID = 0
                            InsertUpdateABPolicy(ph)
                            InsertOrUpdatePolicyContacts(ph)
                            UpdateAgencyBuzzLOBStatus(ph)
                            UpdatePolicyStatus(ph)
                        Catch ex As System.Exception
                            ph.AgencyBuzzID = Guid.Empty
                            Throw New System.Exception(String.Format("Unexpected response from AgencyBuzz: {0}", str))
                        End Try
                    ElseIf str.ToUpper() = "TRUE" Then
                        'this will occur if an existing contact was updated
                        InsertUpdateABPolicy(ph)
                        InsertOrUpdatePolicyContacts(ph)
                        UpdateAgencyBuzzLOBStatus(ph)
                        UpdatePolicyStatus(ph)
                    End If
                End If

            Catch ex As System.Exception
                ' Nothing is rethrown, so callers see a failure only through the log and, in some
                ' paths, through AgencyBuzzID being reset to Guid.Empty.
                Dim strError As [String] = String.Format("Error occurred while updating AgencyBuzz. " & "Error: {0} " & "Stack: {1}", ex.Message, ex.StackTrace)
                Logging.Log(strError)
            End Try
        End Sub

        ''' <summary>
        ''' Picks the AgencyBuzz line-of-business ID. AUTO, HOMEOWNER(S), COMMERCIAL and LIFE use
        ''' fixed IDs. Every other type, including MOTORCYCLE and HEALTH, is retrieved or inserted
        ''' by the raw PolicyType text through RetrieveOrInsertLob.
        ''' </summary>
        Public Sub InsertUpdateABPolicy(ph As PolicyHolder)
            Dim _ab As AgencyBuzzBridge.api26 = WebReferenceHelper.GetAgencyBuzzApi(IsTestOrDeveloperMachine)
            Dim _lobABID As Integer = 0
            Select Case ph.PolicyType.ToUpper().Replace(" ", String.Empty)
                Case "AUTO"
                    _lobABID = 2
                Case "HOMEOWNER", "HOMEOWNERS"
                    _lobABID = 14
                Case "COMMERCIAL"
                    _lobABID = 3
                Case "LIFE"
                    _lobABID = 7
                Case Else
                    _lobABID = _ab.RetrieveOrInsertLob(IntegrationOptions.AgencyBuzzLogin, IntegrationOptions.AgencyBuzzPassword, ph.PolicyType)
            End Select

            Dim _carrName As String = String.Empty
            Dim _carrid As Integer = -1
            Dim _carr As New AgencyBuzzBridge.tbl_carriers
            Dim _comp As Company = Nothing
            ' The placeholder company "No Company Selected" is treated as no company, which leaves
            ' the carrier ID at -1 and the name empty.
            If ph.CompanyLinkID > 0 Then
                _comp = gCache.Companies.GetCompany(ph.CompanyLinkID)
                If _comp IsNot Nothing AndAlso
                    _comp.coName <> "No Company Selected" Then
                    _carrName = _comp.coName.Trim
                    _carrid = _comp.ABCompanyID
                    _carr.company_name = _comp.coName
                    If Not String.IsNullOrEmpty(_comp.coAddressLine1) Then _carr.company_address_1 = _comp.coAddressLine1
                    If Not String.IsNullOrEmpty(_comp.coAddressLine2) Then _carr.company_address_2 = _comp.coAddressLine2
                    If Not String.IsNullOrEmpty(_comp.coAddressCity) Then _carr.company_city = _comp.coAddressCity
                    If Not String.IsNullOrEmpty(_comp.coAddressState.Trim) Then _carr.company_state = _comp.coAddressState
                    If Not String.IsNullOrEmpty(_comp.coAddressZip.Trim) Then _carr.company_postal = _comp.coAddressZip
                    If Not String.IsNullOrEmpty(_comp.coWeb.Trim) Then _carr.company_web_url = _comp.coWeb
                    If Not String.IsNullOrEmpty(_comp.coEmail1.Trim) Then _carr.company_service_email = _comp.coEmail1
                    If Not String.IsNullOrEmpty(_comp.coPhone1.Trim) Then _carr.company_service_phone = _comp.coPhone1
                End If
            End If
            ' A carrier lookup happens only when the company's stored ABCompanyID is -1. The ID
            ' returned is saved back to the company through UpdateCompany, so later saves skip
            ' this call.
            If _carrid = -1 AndAlso
                _carrName <> String.Empty Then
                _carrid = _ab.RetrieveOrInsertCarrierFullByName(IntegrationOptions.AgencyBuzzLogin, IntegrationOptions.AgencyBuzzPassword, _carr)
                If _comp IsNot Nothing Then
                    _comp.ABCompanyID = _carrid
                    UpdateCompany(_comp)
                End If
            End If

            Dim _statusID As Integer = TranslatePolicyStatusIpToAb(ph.Policy.QuoteStatus)
            Dim _planID As Integer = -1
            ' Plan ID rules for monthly payments: a 1-year term gives 1*12-1 = 11, and a 6-month
            ' term gives 5. For a term in days, the "/" operator divides as Double, the result is
            ' floored at 1, and the value is then rounded to Integer. So 180 days gives 5, 30 days
            ' gives Max(0,1) = 1, and 75 days gives 1.5, which rounds to 2. Payment options not
            ' listed get 1.
            Select Case ph.PaymentOption
                Case PaymentOptions.PaidInFull
                    _planID = 0
                Case PaymentOptions.PaidSemiAnnual
                    _planID = 2
                Case PaymentOptions.PaidQuarterly
                    _planID = 4
                Case PaymentOptions.PaidMonthly
                    Select Case ph.Policy.TermDuration
                        Case PRISATRO.Utilities.Duration.Years
                            _planID = ph.Policy.Term * 12 - 1
                            Exit Select
                        Case PRISATRO.Utilities.Duration.Months
                            _planID = ph.Policy.Term - 1
                            Exit Select
                        Case PRISATRO.Utilities.Duration.Days
                            _planID = Math.Max((ph.Policy.Term / 30) - 1, 1)
                            Exit Select
                        Case Else
                            _planID = 0
                    End Select
                Case Else
                    _planID = 1
            End Select

            Dim abPolicyID As String
            ' Policy IDs below 1 are sent as an empty string. Otherwise the numeric ID is
            ' converted to text.
            If ph.Policy.AgencyBuzzPolicyID < 1 Then
                abPolicyID = ""
            Else
                abPolicyID = ph.Policy.AgencyBuzzPolicyID
            End If
            Dim paymentPlanTerm As Integer = 0
            Dim paymentDueDay As Integer = ph.PaymentDueDay
            ' paymentPlanTerm is the number of months between payments. Paid in full also forces
            ' the due day to 0. Options not listed keep a term of 0 and the holder's own due day.
            Select Case ph.PaymentOption
                Case PaymentOptions.PaidInFull
                    paymentPlanTerm = 0
                    paymentDueDay = 0
                Case PaymentOptions.PaidMonthly
                    paymentPlanTerm = 1
                    Exit Select
                Case PaymentOptions.PaidQuarterly
                    paymentPlanTerm = 3
                    Exit Select
                Case PaymentOptions.PaidSemiAnnual
                    paymentPlanTerm = 6
                    Exit Select
            End Select

            ' The effective date is passed twice, once as a Date and once as short-date text.
            Dim abRetVal As String = _ab.fn_InsertOrUpdatePolicy(IntegrationOptions.AgencyBuzzLogin, IntegrationOptions.AgencyBuzzPassword,
                                                                      abPolicyID, _lobABID, _carrid, ph.PolicyNumber, ph.Policy.EffectiveDate,
                                                                      ph.Policy.ExpirationDate, ph.Policy.EffectiveDate.ToShortDateString(), ph.MonthlyPayment,
                                                                      paymentDueDay, paymentPlanTerm, _statusID, ph.FileNumber,
                                                                      ph.ReferralSource, ph.Policy.InitialPremium, ph.DownPayment, _planID,
                                                                      "InsurancePro", ph.RecordID, 0, False)
            ' An ERROR response marks the policy ID as -1 and throws. The exception reaches the
            ' caller, so the contact and status calls that follow in SaveToAgencyBuzz do not run.
            If abRetVal.ToUpper.StartsWith("ERROR") Then
                ph.Policy.AgencyBuzzPolicyID = -1
                Throw New System.Exception(abRetVal)
            End If
            Dim tmpID As Integer
            ' Only a numeric response replaces the stored policy ID. A non-numeric, non-error
            ' response leaves it unchanged, for example at the 0 set for a new contact.
            If Integer.TryParse(abRetVal, tmpID) Then ph.Policy.AgencyBuzzPolicyID = tmpID

            WriteAlfAudit("AgencyBuzzBridge", "InsertUpdateAPPolicy ", "Policies sent to AgencyBuzz")
        End Sub

        ''' <summary>
        ''' Handles only AUTO and the singular HOMEOWNER; every other type does nothing. It fetches
        ''' the full list of lines of business and sends the status for the first row whose
        ''' category_name matches AUTOMOBILE or HOMEOWNERS, ignoring case.
        ''' </summary>
        Public Sub UpdateAgencyBuzzLOBStatus(ph As PolicyHolder)
            Dim _ab As AgencyBuzzBridge.api26 = WebReferenceHelper.GetAgencyBuzzApi(IsTestOrDeveloperMachine)
            Dim policyType As String = ph.PolicyType.ToUpper().Replace(" ", String.Empty)
            Select Case policyType
                Case "AUTO", "HOMEOWNER"
                    Dim lineStatusID As AgencyBuzzProductStatusCode
                    Dim dt As DataTable = _ab.fn_GetLinesOfBusiness(IntegrationOptions.AgencyBuzzLogin, IntegrationOptions.AgencyBuzzPassword)
                    lineStatusID = TranslateLOBStatusIpToAb(ph.Policy.QuoteStatus)
                    If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
                        For Each row As DataRow In dt.Rows
                            If (CType(row("category_name"), String).ToUpper() = "AUTOMOBILE" AndAlso policyType = "AUTO") OrElse (CType(row("category_name"), String).ToUpper() = "HOMEOWNERS" AndAlso policyType = "HOMEOWNER") Then
                                ' The asynchronous call is not awaited and its result is not
                                ' checked.
                                _ab.fn_InsertOrUpdateLOBAsync(IntegrationOptions.AgencyBuzzLogin, IntegrationOptions.AgencyBuzzPassword, ph.AgencyBuzzID.ToString, CInt(row("category_id")), CInt(lineStatusID), False)
                                Exit For
                            End If
                        Next
                        ' The audit entry is written whenever the table has rows, even when no
                        ' category matched.
                        WriteAlfAudit("AgencyBuzzBridge", "UpdateAgencyBuzzLOBStatus ", "LOB update sent to AgencyBuzz")
                    End If
            End Select

        End Sub

        ''' <summary>
        ''' Links the contact GUID to the AgencyBuzz policy ID, so both must already be set by the
        ''' contact save and InsertUpdateABPolicy.
        ''' </summary>
        Public Sub InsertOrUpdatePolicyContacts(ph As PolicyHolder)
            Dim _ab As AgencyBuzzBridge.api26 = WebReferenceHelper.GetAgencyBuzzApi(IsTestOrDeveloperMachine)
            _ab.fn_InsertOrUpdatePolicyContacts(IntegrationOptions.AgencyBuzzLogin, IntegrationOptions.AgencyBuzzPassword,
                                                    ph.Policy.AgencyBuzzPolicyID, ph.AgencyBuzzID.ToString(), "1", False)
            WriteAlfAudit("AgencyBuzzBridge", "InsertOrUpdatePolicyContacts ", "Contacts sent to AgencyBuzz")
        End Sub

        Public Sub UpdatePolicyStatus(ph As PolicyHolder)
            Dim _ab As AgencyBuzzBridge.api26 = WebReferenceHelper.GetAgencyBuzzApi(IsTestOrDeveloperMachine)
            ' Sends the same translated status code that InsertUpdateABPolicy already passed with
            ' the policy.
            _ab.fn_UpdatePolicyStatus(IntegrationOptions.AgencyBuzzLogin, IntegrationOptions.AgencyBuzzPassword, ph.Policy.AgencyBuzzPolicyID, TranslatePolicyStatusIpToAb(ph.Policy.QuoteStatus), False)
            WriteAlfAudit("AgencyBuzzBridge", "UpdatePolicyStatus ", "Policystatus update sent to AgencyBuzz")
        End Sub

        ''' <summary>
        ''' Case-insensitive mapping from the program's quote status to an AgencyBuzz product
        ''' status. Unknown text maps to None.
        ''' </summary>
        Private Function TranslateLOBStatusIpToAb(ByVal IPStatus As String) As AgencyBuzzProductStatusCode
            Select Case IPStatus.ToUpper()
                Case "ACTIVE", "RENEWAL", "REWRITE", "REINSTATE"
                    Return AgencyBuzzProductStatusCode.Customer
                Case "QUOTE", "PROSPECT"
                    Return AgencyBuzzProductStatusCode.Prospect
                Case "EXPIRED", "CANCELLED"
                    Return AgencyBuzzProductStatusCode.Lost
                Case Else
                    Return AgencyBuzzProductStatusCode.None
            End Select
        End Function

        Private Function TranslatePolicyStatusIpToAb(ByVal IPStatus As String) As Integer
            ' "NEW BUSINESS" appears only in this map, so the same status maps to None in
            ' TranslateLOBStatusIpToAb. Unknown statuses get 5, the same code as QUOTE.
            Select Case IPStatus.ToUpper()
                Case "ACTIVE", "RENEWAL", "REWRITE", "REINSTATE", "NEW BUSINESS"
                    Return 1
                Case "QUOTE", "PROSPECT"
                    Return 5
                Case "EXPIRED"
                    Return 3
                Case "CANCELLED"
                    Return 4
                Case Else
                    Return 5
            End Select
        End Function

    End Module

    Public Class AgencyBuzzCompanyID

        Private _AccountID As Guid
        Private _CompanyID As Long
        Private _Company_Name As String
        Private _Company_street_1 As String
        Private _Company_street_2 As String
        Private _Company_City As String
        Private _Company_State As String
        Private _Company_Postal As String
        Public Property AccountID As Guid
            Get
                Return _AccountID
            End Get
            Set(value As Guid)
                _AccountID = value
            End Set
        End Property

        Public Property CompanyID As Long
            Get
                Return _CompanyID
            End Get
            Set(value As Long)
                _CompanyID = value
            End Set
        End Property

        Public Property Company_name As String
            Get
                Return _Company_Name
            End Get
            Set(value As String)
                _Company_Name = value
            End Set
        End Property

        Public Property Company_street_1 As String
            Get
                Return _Company_street_1
            End Get
            Set(value As String)
                _Company_street_1 = value
            End Set
        End Property

        Public Property Company_street_2 As String
            Get
                Return _Company_street_2
            End Get
            Set(value As String)
                _Company_street_2 = value
            End Set
        End Property

        Public Property Company_City As String
            Get
                Return _Company_City
            End Get
            Set(value As String)
                _Company_City = value
            End Set
        End Property

        Public Property Company_State As String
            Get
                Return _Company_State
            End Get
            Set(value As String)
                _Company_State = value
            End Set
        End Property

        Public Property Company_Postal As String
            Get
                Return _Company_Postal
            End Get
            Set(value As String)
                _Company_Postal = value
            End Set
        End Property

        ' set all the defaults
        Public Sub New()
            ' Uses reflection to set every writable String property to empty, Guid properties to
            ' Guid.Empty and Int32 properties to 0. CompanyID is a Long, so it matches no case and
            ' keeps its default of 0.
            For Each pinfo As System.Reflection.PropertyInfo In Me.GetType.GetProperties
                If pinfo.CanWrite Then
                    Select Case pinfo.PropertyType.ToString
                        Case GetType(System.String).ToString()
                            pinfo.SetValue(Me, String.Empty, Nothing)
                        Case GetType(System.Guid).ToString()
                            pinfo.SetValue(Me, Guid.Empty, Nothing)
                        Case GetType(System.Int32).ToString()
                            pinfo.SetValue(Me, 0, Nothing)
                    End Select
                End If
            Next
        End Sub

        ' create a new company from a datarow
        Public Sub New(ByVal dr As DataRow)
            ' Reads DataRow columns by position 1 through 4; column 0 is not read. This
            ' constructor does not apply the defaults above, so AccountID keeps Guid.Empty and the
            ' city, state and postal fields stay Nothing.
            CompanyID = DataConvert.ToInt32(dr.Item(1), 0)
            Company_name = DataConvert.ToString(dr.Item(2), String.Empty)
            Company_street_1 = DataConvert.ToString(dr.Item(3), String.Empty)
            Company_street_2 = DataConvert.ToString(dr.Item(4), String.Empty)
        End Sub
    End Class

End Namespace
