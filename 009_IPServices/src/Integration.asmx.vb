' Exposes ASMX web methods that manage an account's integration credentials and hand out
' connection settings. Each method first passes the caller's key to Globals.AuthenticateWebCaller.
' The account methods then run parameterised commands against tblIPAccounts through SqlHelper, on
' a connection built for the IPAdmin database. SetIntegrationConfiguration compares OldConfig's
' password with the stored value exactly as given, so OldConfig should carry the stored hashed
' value, such as GetIntegrationConfiguration returns. GetServerConfiguration instead hashes the
' plain password it receives before comparing.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports PelvoDor.BusinessObjects

<System.Web.Services.WebService(Namespace:="http://services.example/IPServices")> _
<System.Web.Services.WebServiceBinding(ConformsTo:=WsiProfiles.BasicProfile1_1)> _
<ToolboxItem(False)> _
Public Class Integration
    Inherits System.Web.Services.WebService

	''' <summary>
	''' Returns empty credentials rather than Nothing when no row matches both the account GUID and
	''' the account number. UniqueID must be a valid GUID string, or the Guid constructor throws
	''' FormatException.
	''' </summary>
	<WebMethod()> _
	Public Function GetIntegrationConfiguration(authKey As Guid, AccountID As String, UniqueID As String) As IPAPIConfig
		Globals.AuthenticateWebCaller(authKey)
		' initialize config
		Dim config As New IPAPIConfig()
		Dim dbrdr As SqlDataReader
		config.AccountGUID = New Guid(UniqueID)
		config.IntegrationPassword = String.Empty
		config.IntegrationUserID = String.Empty
		Dim constr As String = Globals.CreateDBConnectionStringIP("IPA1", "IPAdmin")
		Dim cmdtype As CommandType = CommandType.Text
		Dim cmdtxt As String = "USE IPAdmin;SELECT IntegrationUserID, IntegrationPassword FROM tblIPAccounts WHERE AccountGUID = @aguid AND prisatroAccountNum = @accid"
		Dim params(1) As SqlParameter
		params(0) = New SqlParameter("aguid", UniqueID)
		params(1) = New SqlParameter("accid", AccountID)
		dbrdr = SqlHelper.ExecuteReader(constr, cmdtype, cmdtxt, params)
		Using dbreader As SqlDataReader = dbrdr
			' Only the first matching row is read, and null and empty column values both come back
			' as String.Empty.
			If dbreader.HasRows Then
				dbreader.Read()
				If IsDBNull(dbreader("IntegrationUserID")) OrElse String.IsNullOrEmpty(CStr(dbreader("IntegrationUserID"))) Then
					config.IntegrationUserID = String.Empty
				Else
					config.IntegrationUserID = CStr(dbreader("IntegrationUserID"))
				End If

				If IsDBNull(dbreader("IntegrationPassword")) OrElse String.IsNullOrEmpty(CStr(dbreader("IntegrationPassword"))) Then
					config.IntegrationPassword = String.Empty
				Else
					' The returned password is the stored column value, which
					' SetIntegrationConfiguration writes as an MD5 hash whenever it changes.
					config.IntegrationPassword = CStr(dbreader("IntegrationPassword"))
				End If
			End If
		End Using
		Return config
	End Function

	<WebMethod> _
	Public Function SetIntegrationConfiguration(authKey As Guid, OldConfig As IPAPIConfig, NewConfig As IPAPIConfig) As String
		Globals.AuthenticateWebCaller(authKey)
		' hash password for storage
		Dim NewHash As String = String.Empty
		' An unchanged password is taken to be the already stored hash and is written back as is,
		' so it is not hashed twice. A changed one is hashed with MD5 through FormsAuthentication.
		If OldConfig.IntegrationPassword = NewConfig.IntegrationPassword Then
			NewHash = NewConfig.IntegrationPassword
		Else
			NewHash = System.Web.Security.FormsAuthentication.HashPasswordForStoringInConfigFile(NewConfig.IntegrationPassword, System.Web.Configuration.FormsAuthPasswordFormat.MD5.ToString)
		End If
		' The WHERE clause leaves its outer parenthesis open, so the null-credentials alternative
		' can be appended before the parenthesis is closed below.
		Dim sqlstmt As String = "USE IPAdmin;UPDATE tblIPAccounts SET IntegrationUserID = @newuid, IntegrationPassword = @newpwd WHERE AccountGUID = @accg AND ((IntegrationUserID = @uid AND IntegrationPassword = @pwd)"
		Dim sqlstring As String = " OR (IntegrationUserID IS NULL AND IntegrationPassword IS NULL)"
		Dim pwd As String = String.Empty
		Dim uid As String = String.Empty
		Dim isNull As Boolean = False
		' If either old value is empty, rows whose two credential columns are both NULL also
		' qualify. This lets an account with no stored credentials be updated; for example, an
		' empty old user ID adds the OR clause.
		If IsDBNull(OldConfig.IntegrationPassword) OrElse String.IsNullOrEmpty(OldConfig.IntegrationPassword) Then
			pwd = String.Empty
			isNull = True
		Else
			pwd = OldConfig.IntegrationPassword
		End If
		If IsDBNull(OldConfig.IntegrationUserID) OrElse String.IsNullOrEmpty(OldConfig.IntegrationUserID) Then
			uid = String.Empty
			isNull = True
		Else
			uid = OldConfig.IntegrationUserID
		End If
		If isNull Then
			sqlstmt &= sqlstring
		End If
		sqlstmt &= ")"
		Dim retval As String = String.Empty
		Try
			Dim params As New List(Of SqlParameter)()
			params.Add(New SqlParameter("uid", uid))
			params.Add(New SqlParameter("pwd", pwd))
			params.Add(New SqlParameter("accg", OldConfig.AccountGUID))
			params.Add(New SqlParameter("newuid", NewConfig.IntegrationUserID))
			params.Add(New SqlParameter("newpwd", NewHash))
			' Zero affected rows means no row matched the GUID and the old credentials. Database
			' failures are caught and returned as an "ERROR:" string instead of thrown, but
			' authentication and hashing above run outside the Try.
			Dim rowsaffected As Integer = SqlHelper.ExecuteNonQuery(Globals.CreateDBConnectionStringIP("IPA1", "IPAdmin"), CommandType.Text, sqlstmt, params.ToArray())
			If rowsaffected = 0 Then
				retval = "ERROR: Unable to locate a matching configuration to update."
			Else
				retval = "SUCCESS"
			End If
		Catch ex As Exception
			retval = String.Format("ERROR: {0}", ex.Message)
		End Try
		Return retval
	End Function

	<WebMethod()>
	Public Function GetServerConfiguration(authKey As Guid, apiConfig As IPAPIConfig) As ServerConfig
		Globals.AuthenticateWebCaller(authKey)
		' hash password for compare
		Dim phash As String = System.Web.Security.FormsAuthentication.HashPasswordForStoringInConfigFile(apiConfig.IntegrationPassword, System.Web.Configuration.FormsAuthPasswordFormat.MD5.ToString)
		Dim dbrdr As SqlDataReader
		Dim constr As String = Globals.CreateDBConnectionStringIP("IPA1", "IPAdmin")
		Dim cmdtype As CommandType = CommandType.Text
		Dim cmdtxt As String = "USE IPAdmin;SELECT SQLServer, sqlUserID, sqlPassword, FTPUserName, FTPPassword FROM tblIPAccounts WHERE AccountGUID = @accg AND IntegrationUserID = @uid AND IntegrationPassword = @pwd"
		Dim params(2) As SqlParameter
		params(0) = New SqlParameter("uid", apiConfig.IntegrationUserID)
		params(1) = New SqlParameter("pwd", phash)
		params(2) = New SqlParameter("accg", apiConfig.AccountGUID)
		dbrdr = SqlHelper.ExecuteReader(constr, cmdtype, cmdtxt, params)
		Using dbreader As SqlDataReader = dbrdr
			If dbreader.HasRows Then
				dbreader.Read()
				Dim UID As Object = dbreader("sqlUserID")
				Dim PWD As Object = dbreader("sqlPassword")

				Dim hostIDString As String = "ipftp.example"
				Dim FTPUserName As Object = dbreader("FTPUserName")
				Dim FTPPassword As Object = dbreader("FTPPassword")
				' Spaces are stripped from the server name before
				' Globals.CreateConfigurationString combines the values and
				' ServerConfig.FromString parses them back. The FTP host is a fixed literal.
				Dim Server As String = dbreader("SQLServer").ToString().Replace(" ", String.Empty)
				Return ServerConfig.FromString(Globals.CreateConfigurationString(Server, CStr(UID), CStr(PWD), hostIDString, CStr(FTPUserName), CStr(FTPPassword)))
			End If

		End Using
		' Nothing is returned when the account GUID, user ID and hashed password match no row.
		Return Nothing
	End Function

	''' <summary>
	''' Returns a one-row table holding the vendor ID and password from application settings, with
	''' no database lookup.
	''' </summary>
	<WebMethod()>
	Public Function GetEZLynxConfiguration(authKey As Guid) As DataTable
		Globals.AuthenticateWebCaller(authKey)
		Dim dtEZConfig As New DataTable("EZLynxVendorData")
		dtEZConfig.Columns.Add(New DataColumn("EZLynxVendorID", GetType(String)))
		dtEZConfig.Columns.Add(New DataColumn("EZLynxVendorPassword", GetType(String)))
		Dim dtEZRow As DataRow = dtEZConfig.NewRow()
		dtEZRow("EZLynxVendorID") = My.Settings.EZLynxVendorID
		dtEZRow("EZLynxVendorPassword") = My.Settings.EZLynxVendorPassword
		dtEZConfig.Rows.Add(dtEZRow)

		Return dtEZConfig
	End Function

End Class
