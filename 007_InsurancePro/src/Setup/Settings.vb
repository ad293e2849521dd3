' Loads, copies, compares and saves two groups of settings that are edited in a property grid.
' ConfigGeneral reads on/off flags from the Options and agencyInfo tables, plus one per-user flag
' from My.Settings. ConfigIntegration reads credentials from a system-settings store and from a
' remote integration service. Each class has a loading constructor, a reflection-based copy
' constructor that never touches the database or the service, and a Save; the Save(LoginID,
' LocationID) overload is the entry point the shared iIPConfiguration interface exposes.
' ConfigIntegration keeps the credentials it loaded in hidden Old properties so that Save can name
' the existing record it replaces.
Imports InsurancePro.PropertyGridBooleanConverters
Imports System.ComponentModel
Imports InsurancePro.IPIntegration
Namespace Setup
''' <summary>
''' Global flags come from the database and one personal flag comes from My.Settings; the column
''' each property maps to is spelled out in the constructor and in Save, and often differs from the
''' property name.
''' </summary>
Public Class ConfigGeneral
    Implements iIPConfiguration

#Region " General Page "
    ''' <summary>
    ''' In a PropertyGrid, the DefaultValue attribute only decides whether a value is shown as
    ''' changed and what Reset restores. The actual starting value comes from the initializer or
    ''' from the database read in the constructor.
    ''' </summary>
    <Description("Allow admin to modify reconciled transactions"), Category("Global Settings"), TypeConverter(GetType(PropertyGridOnOffBooleanConverter)), DisplayName("Allow Admin to Modify Reconciled Transactions")> _
    Public Property AdminCanModifyReconciledTransactions As Boolean = True
    <Description("If set to ""On"", only admins are allowed to be the first to install optional application updates"), Category("Global Settings"), TypeConverter(GetType(PropertyGridOnOffBooleanConverter)), DisplayName("Only admins can install optional updates"), DefaultValue(True)> _
    Public Property OnlyAdminsCanUpdate As Boolean = True
    <Description("Allow only admins to void payments"), Category("Global Settings"), TypeConverter(GetType(PropertyGridOnOffBooleanConverter)), DisplayName("Only admins can void a payment"), DefaultValue(True)> _
    Public Property OnlyAdminVoidPayment As Boolean = True
    <Description("Ask for entering a down payment when closing a client or policy screen"), Category("Global Settings"), TypeConverter(GetType(PropertyGridOnOffBooleanConverter)), DisplayName("Ask for entering a down payment"), DefaultValue(True)> _
    Public Property AskForDownPayment As Boolean = True
    <Description("The user will not be prompted to record a check when processing a payment."), Category("Global Settings"), TypeConverter(GetType(PropertyGridOnOffBooleanConverter)), DisplayName("Record checks for payments without asking CSR"), DefaultValue(True)> _
    Public Property RecordCheckForPaymentNoQuestion As Boolean = False
    <Description("This will print a duplicate copy of the payment receipt for the agency records"), Category("Global Settings"), TypeConverter(GetType(PropertyGridOnOffBooleanConverter)), DisplayName("Print agent's copy of payment receipt"), DefaultValue(True)> _
    Public Property PrintAgentReceipt As Boolean = True
    <Description("Add printed letters and received payments to the Mail Log"), Category("Global Settings"), TypeConverter(GetType(PropertyGridOnOffBooleanConverter)), DisplayName("Add printed letters and payments to mail log"), DefaultValue(True)> _
    Public Property LettersAndPaymentsToMailLog As Boolean = True
    <Description("Allows a second agent to be listed on the policy"), Category("Global Settings"), TypeConverter(GetType(PropertyGridOnOffBooleanConverter)), DisplayName("Allow secondary agents on policies"), DefaultValue(True)> _
    Public Property AllowSecondaryAgents As Boolean = False
    <Description("This restriction ensures that once a user is logged in, " & _
                 "they are only capable of viewing data associated with the location " & _
                 "that they chose at login."), Category("Global Settings"), TypeConverter(GetType(PropertyGridOnOffBooleanConverter)), DisplayName("Viewing is limited to location agent is logged into"), DefaultValue(True)> _
    Public Property RestrictAgentSingleLocation As Boolean = True
    ''' <summary>
    ''' Has no initializer; the loading constructor sets it from agencyInfo.logonRequired rather
    ''' than from the Options row.
    ''' </summary>
    <Description("Each user will be required to enter a specific login to enter the program. This option will be removed from InsurancePro " & _
                 "in a future update. Please plan for this."), Category("Global Settings"), TypeConverter(GetType(PropertyGridOnOffBooleanConverter)), DisplayName("Require login"), DefaultValue(True)> _
    Public Property RequireLogin As Boolean
    ''' <summary>
    ''' Belongs to the "Personal Settings" category because it is stored in My.Settings for the
    ''' current user, not in the shared database.
    ''' </summary>
    <Description("Display the blog that has the latest in InsurancePro news immediately after login."), Category("Personal Settings"), TypeConverter(GetType(PropertyGridOnOffBooleanConverter)), DisplayName("Display blog on login"), DefaultValue(False)> _
    Public Property ShowBlogOnLogin As Boolean

    <Description("This will display the Location's name instead of the Address in dropdown list"), Category("Global Settings"), TypeConverter(GetType(PropertyGridOnOffBooleanConverter)), DisplayName("Display Agency Name in dropdown list"), DefaultValue(True)> _
    Public Property DisplayAgencyName As Boolean = True

    <Description("This will control the display of the Print Auto Id card on the Payments screen"), Category("Global Settings"), TypeConverter(GetType(PropertyGridOnOffBooleanConverter)), DisplayName("Display Print Auto Id card"), DefaultValue(True)> _
    Public Property DisplayPrintIdCard As Boolean = True

    <Description("This will control the display of the Agency Fee on the Printed Receipt"), Category("Global Settings"), TypeConverter(GetType(PropertyGridOnOffBooleanConverter)), DisplayName("Display  Agency Fee on Receipt"), DefaultValue(True)> _
     Public Property DisplayAgencyFeeLabel As Boolean = True
    <Description("This will make the client email and cellphone fields required"), Category("Global Settings"), TypeConverter(GetType(PropertyGridOnOffBooleanConverter)), DisplayName("Make some Clientinfo fields required"), DefaultValue(True)> _
    Public Property MakeClientFieldsRequired As Boolean = True
    <Description("This will make the commissions be calculated from the Agency Fees collected on Payments"), Category("Global Settings"), TypeConverter(GetType(PropertyGridOnOffBooleanConverter)), DisplayName("Commission based upon Agency Fees"), DefaultValue(True)> _
    Public Property CommissionBasedonAgencyFee As Boolean = True

    ''' <summary>
    ''' A fixed width, hidden from the grid. Because it is read-only, the copy constructor skips it.
    ''' </summary>
    <Browsable(False)> _
    Public ReadOnly Property NameColumnWidth As Integer
        Get
            Return 275
        End Get
    End Property

    ''' <summary>
    ''' Reads the first Options row, then the login flag from agencyInfo, then the per-user blog
    ''' flag. Any setting the queries do not supply keeps its initializer value.
    ''' </summary>
    Sub New()
        ' NOLOCK reads without taking shared locks, so it is not blocked by writers. Only the
        ' first row returned is used.
        Using dr As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(ServerConfig.ConnectionString, CommandType.Text, "SELECT * FROM Options WITH (NOLOCK)")
            ' If Options has no rows, every flag keeps its declared initializer; for example,
            ' RecordCheckForPaymentNoQuestion stays False and AllowSecondaryAgents stays False.
            If dr.Read() Then
                ' The column names do not follow the property names: LettersAndPaymentsToMailLog
                ' reads printReceipt, RestrictAgentSingleLocation reads SaveForm, and
                ' AllowSecondaryAgents reads askEnterInContact. Save must use the same mapping.
                Me.AdminCanModifyReconciledTransactions = DataConvert.ToBoolean(dr("changerec"), True)
                Me.OnlyAdminsCanUpdate = DataConvert.ToBoolean(dr("OnlyAdminsCanUpdate"), True)
                Me.OnlyAdminVoidPayment = DataConvert.ToBoolean(dr("allowVoid"), True)
                Me.AskForDownPayment = DataConvert.ToBoolean(dr("enterDownpayment"), True)
                Me.RecordCheckForPaymentNoQuestion = DataConvert.ToBoolean(dr("recordCheck"), True)
                Me.LettersAndPaymentsToMailLog = DataConvert.ToBoolean(dr("printReceipt"), True)
                Me.PrintAgentReceipt = DataConvert.ToBoolean(dr("agentCopy"), True)
                Me.RestrictAgentSingleLocation = DataConvert.ToBoolean(dr("SaveForm"), True)
                Me.AllowSecondaryAgents = DataConvert.ToBoolean(dr("askEnterInContact"), True)
                ' This is the only flag whose fallback is False; every other read here passes
                ' True.
                Me.DisplayAgencyName = DataConvert.ToBoolean(dr("displayAgencyName"), False)
                Me.DisplayPrintIdCard = DataConvert.ToBoolean(dr("displayPrintAutoID"), True)
                Me.DisplayAgencyFeeLabel = DataConvert.ToBoolean(dr("displayAgencyFee"), True)
                Me.MakeClientFieldsRequired = DataConvert.ToBoolean(dr("MakeClientFieldsRequired"), True)
            End If
        End Using

        ' ExecuteScalar returns Nothing when agencyInfo is empty, and in that case the True
        ' fallback applies.
        Me.RequireLogin = DataConvert.ToBoolean(SqlHelper.ExecuteScalar(ServerConfig.ConnectionString, CommandType.Text, "SELECT TOP 1 logonRequired FROM agencyInfo WITH (NOLOCK)"), True)
        Me.ShowBlogOnLogin = My.Settings.Show_BrowserOnStartup
    End Sub
    ''' <summary>
    ''' Copies every public property that has a setter from cg, using reflection. It does not call
    ''' New(), so no database query runs. Properties added later are copied automatically.
    ''' </summary>
    Sub New(ByVal cg As ConfigGeneral)
        Dim pr() As Reflection.PropertyInfo = Me.GetType.GetProperties
        For Each p As Reflection.PropertyInfo In pr
            ' Skips read-only properties such as NameColumnWidth, because SetValue on them would
            ' throw.
            If p.CanWrite Then
                p.SetValue(Me, p.GetValue(cg, Nothing), Nothing)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Writes three independent stores in order: the Options flags, the agencyInfo login flag, and
    ''' then the user settings. A failure in one store is reported and does not stop the stores
    ''' after it.
    ''' </summary>
    Sub Save()
        Dim params As List(Of SqlClient.SqlParameter) = New List(Of SqlClient.SqlParameter)
        ' Each Boolean is converted to an integer parameter, with the second argument as the
        ' fallback. The parameter names must match the @ names in the UPDATE text.
        params.Add(New SqlClient.SqlParameter("changerec", InsurancePro.DataConvert.ToInt32(Me.AdminCanModifyReconciledTransactions, 1)))
        params.Add(New SqlClient.SqlParameter("OnlyAdminsCanUpdate", InsurancePro.DataConvert.ToInt32(Me.OnlyAdminsCanUpdate, 1)))
        params.Add(New SqlClient.SqlParameter("allowVoid", InsurancePro.DataConvert.ToInt32(Me.OnlyAdminVoidPayment, 1)))
        params.Add(New SqlClient.SqlParameter("enterDownpayment", InsurancePro.DataConvert.ToInt32(Me.AskForDownPayment, 1)))
        params.Add(New SqlClient.SqlParameter("recordCheck", InsurancePro.DataConvert.ToInt32(Me.RecordCheckForPaymentNoQuestion, 1)))
        params.Add(New SqlClient.SqlParameter("printReceipt", InsurancePro.DataConvert.ToInt32(Me.LettersAndPaymentsToMailLog, 1)))
        params.Add(New SqlClient.SqlParameter("agentCopy", InsurancePro.DataConvert.ToInt32(Me.PrintAgentReceipt, 1)))
        params.Add(New SqlClient.SqlParameter("SaveForm", InsurancePro.DataConvert.ToInt32(Me.RestrictAgentSingleLocation, 1)))
        params.Add(New SqlClient.SqlParameter("remDays", 2))
        params.Add(New SqlClient.SqlParameter("askEnterInContact", InsurancePro.DataConvert.ToInt32(Me.AllowSecondaryAgents, 1)))
        ' Two parameter names differ from their columns: @displayName feeds displayAgencyName and
        ' @displayChkID feeds displayPrintAutoID.
        params.Add(New SqlClient.SqlParameter("displayName", InsurancePro.DataConvert.ToInt32(Me.DisplayAgencyName, 0)))
        params.Add(New SqlClient.SqlParameter("displayChkID", InsurancePro.DataConvert.ToInt32(Me.DisplayPrintIdCard, 1)))
        params.Add(New SqlClient.SqlParameter("displayAgencyFee", InsurancePro.DataConvert.ToInt32(Me.DisplayAgencyFeeLabel, 1)))
        params.Add(New SqlClient.SqlParameter("MakeClientFieldsRequired", InsurancePro.DataConvert.ToInt32(Me.MakeClientFieldsRequired, 1)))
        Try
            ' The statement has no WHERE clause, so it updates every row of Options; this pairs
            ' with the constructor, which reads the first row.
            SqlHelper.ExecuteNonQuery(ServerConfig.ConnectionString, CommandType.Text, _
                                      "UPDATE [Options] SET changerec = @changerec, OnlyAdminsCanUpdate = @OnlyAdminsCanUpdate, allowVoid = @allowVoid, enterDownpayment = @enterDownpayment, " & _
                                      "recordCheck = @recordCheck, printReceipt = @printReceipt, agentCopy = @agentCopy, SaveForm = @SaveForm, askEnterInContact = @askEnterInContact," & _
                                      "displayAgencyName = @displayName, displayPrintAutoID = @displayChkID,displayAgencyFee = @displayAgencyFee,MakeClientFieldsRequired = @MakeClientFieldsRequired ", params.ToArray)
        Catch ex As Exception
            ' The exception is swallowed after the report and the message box, so callers of Save
            ' never see this failure.
            SendErrorReportEmail(String.Format("Error updating general settings. {0}", ex.Message), "InsurancePro Runtime Error", Nothing, Nothing, Nothing)
            MessageBox.Show("Error updating general settings.  Contoso has been notified of your error.")
        End Try

        ' Clearing the list ensures that only @logonreq is sent with the second statement.
        params.Clear()
        params.Add(New SqlClient.SqlParameter("logonreq", InsurancePro.DataConvert.ToInt32(Me.RequireLogin, 1)))
        Try
            ' Like the Options update, this has no WHERE clause and sets logonRequired on every
            ' agencyInfo row.
            SqlHelper.ExecuteNonQuery(ServerConfig.ConnectionString, CommandType.Text, "UPDATE agencyInfo SET logonRequired = @logonreq", params.ToArray)
        Catch ex As Exception
            SendErrorReportEmail(String.Format("Error updating logon required settings. {0}", ex.Message), "InsurancePro Runtime Error", Nothing, Nothing, Nothing)
            MessageBox.Show("Error updating logon required settings.  Contoso has been notified of your error.")
        End Try

        'Save user settings
        My.Settings.Show_BrowserOnStartup = Me.ShowBlogOnLogin
        ' Persists the user-scoped setting. It runs even if both database updates failed, because
        ' those errors were caught.
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' The interface overload ignores both IDs and delegates to Save().
    ''' </summary>
    Sub Save(ByVal LoginID As Integer, ByVal LocationID As Integer) Implements iIPConfiguration.Save
        Save()
    End Sub
    ''' <summary>
    ''' Compares the listed settings one by one, which lets a copy made with the copy constructor be
    ''' checked against its source.
    ''' </summary>
    Public Overrides Function Equals(ByVal obj As Object) As Boolean
        ' TypeOf is False for Nothing and for any other type, so those cases fall through to the
        ' final Return False.
        If TypeOf (obj) Is ConfigGeneral Then
            Dim ncg As ConfigGeneral = obj
            'Yes, it's a tedious comparison, but it's of necessity
            If (Me.AdminCanModifyReconciledTransactions) = ncg.AdminCanModifyReconciledTransactions AndAlso _
                    (Me.OnlyAdminVoidPayment = ncg.OnlyAdminVoidPayment) AndAlso _
                    (Me.AskForDownPayment = ncg.AskForDownPayment) AndAlso _
                    (Me.RecordCheckForPaymentNoQuestion = ncg.RecordCheckForPaymentNoQuestion) AndAlso _
                    (Me.LettersAndPaymentsToMailLog = ncg.LettersAndPaymentsToMailLog) AndAlso _
                    (Me.PrintAgentReceipt = ncg.PrintAgentReceipt) AndAlso _
                    (Me.RestrictAgentSingleLocation = ncg.RestrictAgentSingleLocation) AndAlso _
                    (Me.AllowSecondaryAgents = ncg.AllowSecondaryAgents) AndAlso _
                    (Me.RequireLogin = ncg.RequireLogin) AndAlso _
                    (Me.DisplayAgencyName = ncg.DisplayAgencyName) AndAlso _
                    (Me.DisplayPrintIdCard = ncg.DisplayPrintIdCard) AndAlso _
                (Me._DisplayAgencyFeeLabel = ncg._DisplayAgencyFeeLabel) AndAlso _
                (Me.MakeClientFieldsRequired = ncg.MakeClientFieldsRequired) AndAlso _
                    (Me.ShowBlogOnLogin = ncg.ShowBlogOnLogin) Then
                Return True
            End If
        End If
        Return False
    End Function
End Class

''' <summary>
''' Holds credentials for two external logins, shown in the grid, plus values that are hidden or
''' read-only. Data comes from the system-settings store and from the integration service's web API.
''' </summary>
Public Class ConfigIntegration
    Implements iIPConfiguration
    <Description("Login for AgencyBuzz"), DisplayName("Login for AgencyBuzz"), Category("AgencyBuzz")> _
    Public Property AgencyBuzzLogin As String
    <Description("System Login for AgencyBuzz"), DisplayName("Password for AgencyBuzz"), Category("AgencyBuzz"), PasswordPropertyText(True)> _
    Public Property AgencyBuzzPassword As String
    <Description("3rd party integration login for InsurancePro. Some 3rd party applications require this for integration with InsurancePro."), DisplayName("InsurancePro Integration User ID"), Category("InsurancePro Integration"), PasswordPropertyText(False)> _
    Public Property IntegrationUserID As String
    <Description("3rd party integration password for InsurancePro. Some 3rd party applications require this for integration with InsurancePro."), DisplayName("InsurancePro Integration Password"), Category("InsurancePro Integration"), PasswordPropertyText(True)> _
    Public Property IntegrationPassword As String
    ''' <summary>
    ''' ReadOnly(True) only blocks editing in the grid. Code and the copy constructor can still
    ''' assign the value.
    ''' </summary>
    <Description("3rd party integration password for InsurancePro. Some 3rd party applications require this for integration with InsurancePro."), DisplayName("InsurancePro Unique ID"), Category("InsurancePro Integration"), [ReadOnly](True)> _
    Public Property AccountGUID As String
    ''' <summary>
    ''' Holds the user ID as it was loaded. Save sends it as the "old" value so the service can find
    ''' the record being replaced.
    ''' </summary>
    <Browsable(False)> _
    Public Property OldIntegrationUserID As String  'Use to update the server only as the original UN/PW to use for updates.
    <Browsable(False)> _
    Public Property OldIntegrationPassword As String 'UPDATE ONLY
    <Description("3rd party integration password for InsurancePro. Some 3rd party applications require this for integration with InsurancePro."), DisplayName("Account ID"), Category("InsurancePro Integration"), [ReadOnly](True)> _
    Public Property AccountID As String
    ''' <summary>
    ''' Loaded from the service and hidden from the grid. Save does not write it back.
    ''' </summary>
    <Browsable(False)> _
    Public Property EZLynxVendorID As String
    <Browsable(False)> _
    Public Property EZLynxVendorPassword As String

    <Browsable(False)> _
    Public ReadOnly Property NameColumnWidth As Integer
        Get
            Return 200
        End Get
    End Property

    Sub New()
        ' Stored as text; Save parses it back with New Guid, so it must stay in GUID format.
        Me.AccountGUID = AccountInfo.UniqueID.ToString
        Me.AccountID = AccountInfo.AccountID
        'Get the values from the service
        Try
            ' Each system setting has its own Try, so a failure on the login does not prevent the
            ' password from loading; a failed read leaves an empty string.
            Me.AgencyBuzzLogin = IPSystemSettings.GetValue(InsurancePro.IPSystemSettings.IPSettings.AgencyBuzzLogin)
        Catch ex As Exception
            Me.AgencyBuzzLogin = String.Empty
        End Try
        Try
            Me.AgencyBuzzPassword = IPSystemSettings.GetValue(InsurancePro.IPSystemSettings.IPSettings.AgencyBuzzPassword)
        Catch ex As Exception
            Me.AgencyBuzzPassword = String.Empty
        End Try
        ' Presetting empty strings means that a service failure below leaves empty values instead
        ' of Nothing.
        Me.EZLynxVendorID = String.Empty
        Me.EZLynxVendorPassword = String.Empty
        Me.IntegrationPassword = String.Empty
        Me.IntegrationUserID = String.Empty
        Me._OldIntegrationPassword = String.Empty
        Me._OldIntegrationUserID = String.Empty

        ' The API object is created outside any Try, so an exception here propagates out of the
        ' constructor.
        Dim api As Integration = WebReferenceHelper.GetIPIntegrationAPI(IsTestOrDeveloperMachine())

        Try
            ' On success, both the editable pair and the Old pair get the same values. A later
            ' edit then changes only the editable pair.
            Dim config As IPAPIConfig = api.GetIntegrationConfiguration(IPSERVICES_AUTH, AccountID, AccountGUID)
            Me.IntegrationPassword = config.IntegrationPassword
            Me.IntegrationUserID = config.IntegrationUserID
            Me._OldIntegrationPassword = config.IntegrationPassword
            Me._OldIntegrationUserID = config.IntegrationUserID
        Catch ex As Exception
            Logging.Log(String.Format("Error acquiring integration user/pass. Error: {0}", ex.Message))
        End Try

        Try
            Dim res As DataTable = api.GetEZLynxConfiguration(IPSERVICES_AUTH)
            ' Values are copied only when exactly one row comes back; zero or several rows leave
            ' the empty defaults.
            If res IsNot Nothing AndAlso res.Rows.Count = 1 Then
                ' CStr throws on a DBNull column; the Catch below logs the error. If only the
                ' password fails, the vendor ID stays set.
                Me.EZLynxVendorID = CStr(res.Rows(0).Item("EZLynxVendorID"))
                Me.EZLynxVendorPassword = CStr(res.Rows(0).Item("EZLynxVendorPassword"))
            End If
        Catch ex As Exception
            Logging.Log(String.Format("Error acquiring EZLynx Vendor user/pass. Error: {0}", ex.Message))
        End Try


    End Sub
    ''' <summary>
    ''' The UserName argument is not used; this simply runs the loading constructor.
    ''' </summary>
    Sub New(ByVal UserName As String)
        Me.New()
    End Sub
    ''' <summary>
    ''' Fills the agent cache when it is empty, then copies all writable properties by reflection.
    ''' The Old credentials are copied too, so Save on the copy still identifies the original
    ''' record.
    ''' </summary>
    Sub New(ByVal ci As ConfigIntegration)
        If gCache.Agents.Count = 0 Then
            gCache.RefreshAgentsCache()
        End If

        Dim pr() As Reflection.PropertyInfo = Me.GetType.GetProperties
        For Each p As Reflection.PropertyInfo In pr
            If p.CanWrite Then
                p.SetValue(Me, p.GetValue(ci, Nothing), Nothing)
            End If
        Next
    End Sub

    ''' <summary>
    ''' The order matters: the local settings are saved first, then the service swaps the old
    ''' credentials for the new ones, then the Old values are re-read so that a later Save
    ''' identifies the record by what the server now holds.
    ''' </summary>
    Sub Save()
        'Save the local settings on the server.

        IPSystemSettings.SaveValue(InsurancePro.IPSystemSettings.IPSettings.AgencyBuzzLogin, Me.AgencyBuzzLogin)
        ' Neither SaveValue call is wrapped in Try, so a failure here propagates before the
        ' service is contacted.
        IPSystemSettings.SaveValue(InsurancePro.IPSystemSettings.IPSettings.AgencyBuzzPassword, Me.AgencyBuzzPassword)
        'Save the integration credentials through the API.
        Dim old As New IPAPIConfig
        ' Throws FormatException if AccountGUID is not valid GUID text.
        old.AccountGUID = New Guid(Me.AccountGUID)
        old.IntegrationPassword = Me._OldIntegrationPassword
        old.IntegrationUserID = Me._OldIntegrationUserID
        Dim nev As New IPAPIConfig
        nev.AccountGUID = New Guid(Me.AccountGUID)
        nev.IntegrationPassword = Me.IntegrationPassword
        nev.IntegrationUserID = Me.IntegrationUserID
        Dim api As Integration = WebReferenceHelper.GetIPIntegrationAPI(IsTestOrDeveloperMachine)
        ' old identifies the stored credentials and nev carries the replacement. For example, if
        ' the user ID was loaded as "a" and edited to "b", old sends "a" and nev sends "b".
        Dim res As String = api.SetIntegrationConfiguration(IPSERVICES_AUTH, old, nev)
        ' The reply is compared without regard to case. Any other text is thrown as the exception
        ' message, and the Old values are left unchanged for a retry.
        If res.ToUpper <> "SUCCESS" Then
            Throw New Exception(res)
        End If
        'Refresh the credentials
        nev = api.GetIntegrationConfiguration(IPSERVICES_AUTH, Me.AccountID, AccountGUID)
        _OldIntegrationPassword = nev.IntegrationPassword
        _OldIntegrationUserID = nev.IntegrationUserID
    End Sub
    ''' <summary>
    ''' The note is written only after Save returns normally; a thrown failure skips the note.
    ''' </summary>
    Sub Save(ByVal LoginID As Integer, ByVal LocationID As Integer) Implements iIPConfiguration.Save
        Save()
        ' If LoginID does not match a cached agent, the settings are still saved but no note is
        ' recorded.
        Dim a As Agent = gCache.Agents.GetAgentByID(LoginID)
        If a IsNot Nothing Then
            Dim n As New Note
            n.AgentLinkID = a.RecordID
            n.CompanyLinkID = 0
            n.CreatedDate = LocalTime()
            n.PolicyLinkID = 0
            ' Records both login names and the agent's name, but no passwords. The company and
            ' policy links are 0, so the note is tied only to the agent.
            n.Text = String.Format("{0} updated integration configuration to:" + vbCrLf + "AgencyBuzz Login: {1}" + vbCrLf + "InsurancePro Integration Login: {2}", a.Name, AgencyBuzzLogin, IntegrationUserID)
            n.Save()
        End If
    End Sub
End Class

#End Region

End Namespace
