' Gathers usage counts and agency details from a configured agency database and records them as
' one log row. The Config overload of PostTips builds a TipsEntry. It takes agency fields from the
' first agencyInfo row and fills each count from its own COUNT query, with every statement
' prefixed by a USE for the configured database. It then hands the entry to the ByRef PostTips,
' which sends each value as a named parameter to stpInsertTIPSLog and stores the returned scalar
' in entry.Id. TipsEntry ties every stored member to a column name through ColumnAttribute, and
' PostTipsViaQuery reads those attributes by reflection to build an equivalent INSERT.
Imports System.Data.SqlClient
Imports System.Text
Imports System.Reflection
Imports System.Data.Linq.Mapping

''' <summary>
''' Holds only Shared methods, so no state is kept between calls.
''' </summary>
Public Class Tips
    ''' <summary>
    ''' The caller reads the stored result from entry.Id on the same object once this returns.
    ''' </summary>
    Public Shared Sub PostTips(ByRef entry As TipsEntry)
        PostTipsViaStoredProc(entry)
    End Sub

    ''' <summary>
    ''' Builds one parameter per TipsEntry column, except the primary key, and runs the procedure
    ''' against the database named in the connection-string call below.
    ''' </summary>
    Private Shared Sub PostTipsViaStoredProc(entry As TipsEntry)
        Dim cmdTxt As String, cmdParams As List(Of SqlParameter)

        cmdTxt = "stpInsertTIPSLog"
        cmdParams = New List(Of SqlParameter)

        ' The timestamp comes from Now at the moment of posting, not from entry.DateTime, so the
        ' stored time is when this insert runs.
        cmdParams.Add(New SqlParameter("@cDateTime", Now))
        cmdParams.Add(New SqlParameter("@cRevisionNumber", entry.ProductVersion))
        cmdParams.Add(New SqlParameter("@cPRISATROAccountNumber", entry.AccountID))
        cmdParams.Add(New SqlParameter("@cSourceIPAddress", entry.SourceIPAddress))
        cmdParams.Add(New SqlParameter("@cMachineName", entry.MachineName))
        cmdParams.Add(New SqlParameter("@cMachineIPAddress", entry.MachineIPAddress))
        cmdParams.Add(New SqlParameter("@cDotNetVersion", entry.DotNetVersion))
        cmdParams.Add(New SqlParameter("@cOperatingSys", entry.OperatingSystem))
        cmdParams.Add(New SqlParameter("@cAgencyName", entry.AgencyName))
        cmdParams.Add(New SqlParameter("@cAgencyStreet", entry.AgencyStreet))
        cmdParams.Add(New SqlParameter("@cAgencyCity", entry.AgencyCity))
        cmdParams.Add(New SqlParameter("@cAgencyState", entry.AgencyState))
        cmdParams.Add(New SqlParameter("@cAgencyZip", entry.AgencyZip))
        ' The count parameters carry the entry's Integers unchanged, including the -1 the Config
        ' overload stores when a count query fails.
        cmdParams.Add(New SqlParameter("@cNumberOfUsers", entry.NumberOfUsers))
        cmdParams.Add(New SqlParameter("@cNumberOfCompanies", entry.NumberOfCompanies))
        cmdParams.Add(New SqlParameter("@cNumberOfPolicies", entry.NumberOfPolicies))
        cmdParams.Add(New SqlParameter("@cNumberOfQuotes", entry.NumberOfQuotes))
        cmdParams.Add(New SqlParameter("@cNumberOfPayments", entry.NumberOfPayments))
        cmdParams.Add(New SqlParameter("@cNumberOfChecks", entry.NumberOfChecks))
        cmdParams.Add(New SqlParameter("@cNumberOfPrintedChecks", entry.NumberOfPrintedChecks))
        cmdParams.Add(New SqlParameter("@cNumberOfImages", entry.NumberOfImages))
        cmdParams.Add(New SqlParameter("@cNumberOfNotes", entry.NumberOfNotes))
        cmdParams.Add(New SqlParameter("@cNumberOfReminders", entry.NumberOfReminders))
        cmdParams.Add(New SqlParameter("@cNumberOfForms", entry.NumberOfForms))
        cmdParams.Add(New SqlParameter("@cNumberOfCusLetters", entry.NumberOfCustomLetters))
        cmdParams.Add(New SqlParameter("@cNumberOfSavedLetters", entry.NumberOfSavedLetters))
        cmdParams.Add(New SqlParameter("@cNumberOfEmailAccounts", entry.NumberOfEmailAccounts))
        cmdParams.Add(New SqlParameter("@cNumberOfEmailMsgs", entry.NumberOfEmailMessages))
        cmdParams.Add(New SqlParameter("@cNumberOfCertHolders", entry.NumberOfCertHolders))
        cmdParams.Add(New SqlParameter("@cNumberOfEndorsements", entry.NumberOfEndorsements))
        cmdParams.Add(New SqlParameter("@cNumberOfCancel", entry.NumberOfCancelledPolicies))
        cmdParams.Add(New SqlParameter("@cNumberOfContacts", entry.NumberOfContacts))
        cmdParams.Add(New SqlParameter("@cStartDate", entry.StartDate))
        cmdParams.Add(New SqlParameter("@cVendorID", entry.VendorID))
        cmdParams.Add(New SqlParameter("@cTransactionType", entry.TransactionType))
        ' The value goes through the Purchased getter, so the procedure receives "Y" or "N".
        cmdParams.Add(New SqlParameter("@cPurchased", entry.Purchased))

        ' The scalar returned by the procedure becomes the entry's Id and replaces the -1 set by
        ' the Config overload.
        entry.Id = SqlHelper.ExecuteScalar(CreateTIPSDBConnectionString("PRISATROProcessing"), CommandType.StoredProcedure, cmdTxt, cmdParams.ToArray)
    End Sub

    Private Shared Sub PostTipsViaQuery(entry As TipsEntry)
        Dim cmdTxt As String, cmdParams As List(Of SqlParameter), queryFieldSection As StringBuilder, queryValueSection As StringBuilder

        queryFieldSection = New StringBuilder
        queryValueSection = New StringBuilder
        cmdParams = New List(Of SqlParameter)

        ' The USE is needed because this path connects to master, as seen below.
        queryFieldSection.Append("USE PRISATROProcessing; INSERT INTO tblTIPS (")
        queryValueSection.Append(") VALUES (")

        ' Only public members that carry ColumnAttribute take part. The private _Purchased field
        ' has no attribute, so Purchased is picked up through the property loop and its value
        ' arrives as "Y" or "N".
        For Each fld As FieldInfo In entry.GetType.GetFields.Where(Function(m) m.GetCustomAttributes(GetType(ColumnAttribute), False).Count > 0)
            Dim columnDetails() As ColumnAttribute = fld.GetCustomAttributes(GetType(ColumnAttribute), False)
            ' Skips cRecordSerialNo, the one member marked IsPrimaryKey, because its value comes
            ' back from @@IDENTITY.
            If columnDetails(0).IsPrimaryKey Then Continue For
            queryFieldSection.Append(columnDetails(0).Name & ",")
            queryValueSection.Append("@" & columnDetails(0).Name & ",")
            ' The column name also serves as the parameter name, and the value is read from the
            ' live entry by reflection.
            cmdParams.Add(New SqlParameter(columnDetails(0).Name, fld.GetValue(entry)))
        Next

        For Each prop As PropertyInfo In entry.GetType.GetProperties.Where(Function(p) p.GetCustomAttributes(GetType(ColumnAttribute), False).Count > 0)
            Dim columnDetails() As ColumnAttribute = prop.GetCustomAttributes(GetType(ColumnAttribute), False)
            If columnDetails(0).IsPrimaryKey Then Continue For
            queryFieldSection.Append(columnDetails(0).Name & ",")
            queryValueSection.Append("@" & columnDetails(0).Name & ",")
            cmdParams.Add(New SqlParameter(columnDetails(0).Name, prop.GetValue(entry, Nothing)))
        Next

        ' Both sections end with a comma that is cut here. With two columns the text reads "USE
        ' PRISATROProcessing; INSERT INTO tblTIPS (cA,cB) VALUES (@cA,@cB);SELECT @@IDENTITY FROM
        ' tblTIPS;".
        cmdTxt = queryFieldSection.ToString.Substring(0, queryFieldSection.Length - 1) + queryValueSection.ToString.Substring(0, queryValueSection.Length - 1) & ");SELECT @@IDENTITY FROM tblTIPS;"

        ' This connects to master, and the USE in the text switches to PRISATROProcessing.
        entry.Id = SqlHelper.ExecuteScalar(CreateTIPSDBConnectionString("master"), CommandType.Text, cmdTxt, cmdParams.ToArray)
    End Sub

    ''' <summary>
    ''' Connects to the server with an empty database name and relies on dbStmt to switch databases
    ''' in each query. The entry returned has already been posted, so its Id holds the scalar from
    ''' the procedure.
    ''' </summary>
    Public Shared Function PostTips(Config As PelvoDor.BusinessObjects.ServerConfig, InsuranceProVersion As String, DotNetVersion As String, OS As String, OSServicePack As String, MachineName As String, MachineIP As String, SourceIP As String) As TipsEntry
        Dim connStr As String
        connStr = CreateDBConnectionStringIP(Config.SQLServer, "")
        ' Bracket-quotes the database name and doubles any "]" inside it, so a name such as a]b
        ' becomes [a]]b]. The result is prefixed to every query below.
        Dim dbStmt As String = "Use [" & Replace(Config.DatabaseName, "]", "]]") & "];"
        Dim Entry As New TipsEntry
        ' Id stays -1 until the posting step overwrites it.
        Entry.Id = -1
        Entry.ProductVersion = InsuranceProVersion
        Entry.TransactionType = CStr(1)
        Entry.VendorID = "IP"
        Entry.DotNetVersion = DotNetVersion
        ' Joins OS and service pack with one space. For example, "X" and "SP1" give "X SP1", and
        ' an empty service pack leaves a trailing space.
        Entry.OperatingSystem = $"{OS} {OSServicePack}"
        Entry.MachineName = MachineName
        Entry.MachineIPAddress = MachineIP
        Entry.SourceIPAddress = SourceIP
        Entry.DateTime = Now
        ' This variable is reused for every count. Each Try assigns it before it is copied, so a
        ' value never carries over from one query to the next.
        Dim cnt As Integer = 0

        ' This read has no Try, so a failure here ends the call before anything is posted. TOP 1
        ' without ORDER BY takes whichever row the server returns first, and NOLOCK lets it see
        ' uncommitted data.
        Using SqlDR As SqlDataReader = SqlHelper.ExecuteReader(connStr, CommandType.Text, dbStmt & "SELECT TOP 1 * FROM agencyInfo WITH (NOLOCK)")
            ' With no agencyInfo row, the agency strings stay Nothing, StartDate keeps its default
            ' and Purchased reads "N".
            If SqlDR.Read() Then
                Entry.AgencyName = DataConvert.ToString(SqlDR("agencyName"), String.Empty)
                Entry.AccountID = DataConvert.ToString(SqlDR("aaLocID"), String.Empty)
                Entry.AgencyStreet = DataConvert.ToString(SqlDR("agencyAddressLine1"), String.Empty)
                Entry.AgencyCity = DataConvert.ToString(SqlDR("agencyAddressCity"), String.Empty)
                Entry.AgencyState = DataConvert.ToString(SqlDR("agencyAddressState"), String.Empty)
                Entry.AgencyZip = DataConvert.ToString(SqlDR("agencyAddressZip"), String.Empty)
                Entry.StartDate = DataConvert.ToDateTime(SqlDR("startDate"), New Date(1900, 1, 1))
                ' The Boolean becomes "Y" or "N" here, and the Purchased setter turns that back
                ' into True or False.
                Entry.Purchased = If(DataConvert.ToBoolean(SqlDR("Registered"), False), "Y", "N")
            End If
        End Using

        ' Each count runs in its own Try, so a missing table sets only that count to -1 and the
        ' remaining queries still run.
        Try
            cnt = SqlHelper.ExecuteScalar(connStr, CommandType.Text, dbStmt & "SELECT COUNT(1) FROM agentInfo WITH (nolock)")
        Catch
            cnt = -1
        End Try
        Entry.NumberOfUsers = cnt

        Try
            cnt = SqlHelper.ExecuteScalar(connStr, CommandType.Text, dbStmt & "SELECT COUNT(1) FROM companyInfo WITH (nolock)")
        Catch ex As Exception
            cnt = -1
        End Try
        Entry.NumberOfCompanies = cnt

        ' quoteStatus <> 'Quote' includes 'Cancelled' rows, which are also counted on their own
        ' further down. Rows whose quoteStatus is NULL match neither this query nor the next one.
        Try
            cnt = SqlHelper.ExecuteScalar(connStr, CommandType.Text, dbStmt & "SELECT COUNT(1) FROM clientInfo WITH (nolock) WHERE quoteStatus <> 'Quote'")
        Catch
            cnt = -1
        End Try
        Entry.NumberOfPolicies = cnt

        Try
            cnt = SqlHelper.ExecuteScalar(connStr, CommandType.Text, dbStmt & "SELECT COUNT(1) FROM clientInfo WITH (nolock) WHERE quoteStatus = 'Quote'")
        Catch
            cnt = -1
        End Try
        Entry.NumberOfQuotes = cnt

        Try
            cnt = SqlHelper.ExecuteScalar(connStr, CommandType.Text, dbStmt & "SELECT COUNT(1) FROM paymentInfo WITH (nolock)")
        Catch
            cnt = -1
        End Try
        Entry.NumberOfPayments = cnt

        Try
            cnt = SqlHelper.ExecuteScalar(connStr, CommandType.Text, dbStmt & "SELECT COUNT(1) FROM writeCheck WITH (nolock)")
        Catch
            cnt = -1
        End Try
        Entry.NumberOfChecks = cnt

        Try
            ' These rows are a subset of the writeCheck count above, so this count is never larger
            ' than NumberOfChecks when both queries succeed.
            cnt = SqlHelper.ExecuteScalar(connStr, CommandType.Text, dbStmt & "SELECT COUNT(1) FROM writeCheck WITH (nolock) WHERE printed <> 0")
        Catch
            cnt = -1
        End Try
        Entry.NumberOfPrintedChecks = cnt

        Try
            ' tblSupplementals is one table split by ObjectType, and each value below feeds a
            ' different count field.
            cnt = SqlHelper.ExecuteScalar(connStr, CommandType.Text, dbStmt & "SELECT COUNT(1) FROM tblSupplementals WITH (nolock) WHERE ObjectType = 3")
        Catch
            cnt = -1
        End Try
        Entry.NumberOfImages = cnt

        Try
            ' remind = 0 rows count as notes and remind <> 0 rows as reminders. Rows whose remind
            ' is NULL land in neither count.
            cnt = SqlHelper.ExecuteScalar(connStr, CommandType.Text, dbStmt & "SELECT COUNT(1) FROM Reminders WITH (nolock) WHERE remind = 0")
        Catch
            cnt = -1
        End Try
        Entry.NumberOfNotes = cnt

        Try
            cnt = SqlHelper.ExecuteScalar(connStr, CommandType.Text, dbStmt & "SELECT COUNT(1) FROM Reminders WITH (nolock) WHERE remind <> 0")
        Catch
            cnt = -1
        End Try
        Entry.NumberOfReminders = cnt

        Try
            cnt = SqlHelper.ExecuteScalar(connStr, CommandType.Text, dbStmt & "SELECT COUNT(1) FROM tblSupplementals WITH (nolock) WHERE ObjectType = 2")
        Catch
            cnt = -1
        End Try
        Entry.NumberOfForms = cnt

        Try
            cnt = SqlHelper.ExecuteScalar(connStr, CommandType.Text, dbStmt & "SELECT COUNT(1) FROM tblSupplementals WITH (nolock) WHERE ObjectType = 4")
        Catch
            cnt = -1
        End Try
        Entry.NumberOfSavedLetters = cnt

        Try
            cnt = SqlHelper.ExecuteScalar(connStr, CommandType.Text, dbStmt & "SELECT COUNT(1) FROM tblSupplementals WITH (nolock) WHERE ObjectType = 7")
        Catch
            cnt = -1
        End Try
        Entry.NumberOfCustomLetters = cnt

        Try
            cnt = SqlHelper.ExecuteScalar(connStr, CommandType.Text, dbStmt & "SELECT COUNT(1) FROM emailAccounts WITH (nolock)")
        Catch
            cnt = -1
        End Try
        Entry.NumberOfEmailAccounts = cnt

        Try
            cnt = SqlHelper.ExecuteScalar(connStr, CommandType.Text, dbStmt & "SELECT COUNT(1) FROM tblSupplementals WITH (nolock) WHERE ObjectType = 1")
        Catch
            cnt = -1
        End Try
        Entry.NumberOfEmailMessages = cnt

        Try
            cnt = SqlHelper.ExecuteScalar(connStr, CommandType.Text, dbStmt & "SELECT COUNT(1) FROM certInfo WITH (nolock)")
        Catch
            cnt = -1
        End Try
        Entry.NumberOfCertHolders = cnt

        Try
            cnt = SqlHelper.ExecuteScalar(connStr, CommandType.Text, dbStmt & "SELECT COUNT(1) FROM Endorsement WITH (nolock)")
        Catch
            cnt = -1
        End Try
        Entry.NumberOfEndorsements = cnt

        Try
            cnt = SqlHelper.ExecuteScalar(connStr, CommandType.Text, dbStmt & "SELECT COUNT(1) FROM clientInfo WITH (nolock) WHERE quoteStatus = 'Cancelled'")
        Catch
            cnt = -1
        End Try
        Entry.NumberOfCancelledPolicies = cnt

        Try
            cnt = SqlHelper.ExecuteScalar(connStr, CommandType.Text, dbStmt & "SELECT COUNT(1) FROM contacts WITH (nolock)")
        Catch
            cnt = -1
        End Try
        Entry.NumberOfContacts = cnt

        ' If posting throws, the exception leaves this function and the entry is not returned.
        PostTips(Entry)
        Return Entry
    End Function
End Class

''' <summary>
''' The Column names here drive PostTipsViaQuery. The stored-procedure path hard-codes the same
''' names as parameters, so a rename must be made in both places.
''' </summary>
Public Class TipsEntry

    ''' <summary>
    ''' This is the only member marked IsPrimaryKey, and neither insert path sends it.
    ''' </summary>
    <Column(Name:="cRecordSerialNo", IsPrimaryKey:=True)>
    Public Id As Integer

    <Column(Name:="cDateTime")>
    Public DateTime As DateTime

    <Column(Name:="cRevisionNumber")>
    Public ProductVersion As String

    <Column(Name:="cPRISATROAccountNumber")>
    Public AccountID As String

    <Column(Name:="cSourceIPAddress")>
    Public SourceIPAddress As String

    <Column(Name:="cMachineName")>
    Public MachineName As String

    <Column(Name:="cMachineIPAddress")>
    Public MachineIPAddress As String

    <Column(Name:="cDotNetVersion")>
    Public DotNetVersion As String

    <Column(Name:="cOperatingSys")>
    Public OperatingSystem As String

    <Column(Name:="cAgencyName")>
    Public AgencyName As String

    <Column(Name:="cAgencyStreet")>
    Public AgencyStreet As String

    <Column(Name:="cAgencyCity")>
    Public AgencyCity As String

    <Column(Name:="cAgencyState")>
    Public AgencyState As String

    <Column(Name:="cAgencyZip")>
    Public AgencyZip As String

    <Column(Name:="cNumberOfUsers")>
    Public NumberOfUsers As Integer

    <Column(Name:="cNumberOfCompanies")>
    Public NumberOfCompanies As Integer

    <Column(Name:="cNumberOfPolicies")>
    Public NumberOfPolicies As Integer

    <Column(Name:="cNumberOfQuotes")>
    Public NumberOfQuotes As Integer

    <Column(Name:="cNumberOfPayments")>
    Public NumberOfPayments As Integer

    <Column(Name:="cNumberOfChecks")>
    Public NumberOfChecks As Integer

    <Column(Name:="cNumberOfPrintedChecks")>
    Public NumberOfPrintedChecks As Integer

    <Column(Name:="cNumberOfImages")>
    Public NumberOfImages As Integer

    <Column(Name:="cNumberOfNotes")>
    Public NumberOfNotes As Integer

    <Column(Name:="cNumberOfReminders")>
    Public NumberOfReminders As Integer

    <Column(Name:="cNumberOfForms")>
    Public NumberOfForms As Integer

    <Column(Name:="cNumberOfCusLetters")>
    Public NumberOfCustomLetters As Integer

    <Column(Name:="cNumberOfSavedLetters")>
    Public NumberOfSavedLetters As Integer

    <Column(Name:="cNumberOfEmailAccounts")>
    Public NumberOfEmailAccounts As Integer

    <Column(Name:="cNumberOfEmailMsgs")>
    Public NumberOfEmailMessages As Integer

    <Column(Name:="cNumberOfCertHolders")>
    Public NumberOfCertHolders As Integer

    <Column(Name:="cNumberOfEndorsements")>
    Public NumberOfEndorsements As Integer

    <Column(Name:="cNumberOfCancel")>
    Public NumberOfCancelledPolicies As Integer

    <Column(Name:="cNumberOfContacts")>
    Public NumberOfContacts As Integer

    ''' <summary>
    ''' This is the backing store for Purchased. It is private and has no attribute, so reflection
    ''' ignores it.
    ''' </summary>
    Private _Purchased As Boolean

    <Column(Name:="cStartDate")>
    Public StartDate As Date

    <Column(Name:="cVendorID")>
    Public VendorID As String

    <Column(Name:="cTransactionType")>
    Public TransactionType As String

    <Column(Name:="cPurchased")>
    Public Property Purchased As String
        Get
            ' Only "Y" or "N" is ever exposed.
            Return If(_Purchased = True, "Y", "N")
        End Get
        Set(value As String)
            ' The comparison is case-insensitive through ToUpper, and a Nothing value throws here.
            ' For example, "yes" becomes "YES" and sets True, while "N", "2" or an empty string
            ' fall to Else and set False.
            Select Case value.ToUpper
                Case "Y", "T", "1", "O", "YES", "TRUE", "ON"
                    _Purchased = True
                Case Else
                    _Purchased = False
            End Select

        End Set
    End Property

End Class
