Option Strict On
Imports System.Collections.Generic
Imports System.Linq
Imports InsurancePro.IPServicesEmailAccounts.EmailAccount

Public Class IPEmailAccountController

#Region " Member Variables "

	Private _AccountsAuthenticated As List(Of IPServicesEmailAccounts.EmailAccount) = New List(Of IPServicesEmailAccounts.EmailAccount)()

#End Region

#Region " Constructors "

#End Region

#Region " Public Methods "

	''' <summary>
	''' Method to determine if credentials provided are valid and can be used to send or receive email
	''' </summary>
	Public Function Authenticate(ByVal emailAccount As IPServicesEmailAccounts.EmailAccount) As Boolean
		If IsAuthenticated(emailAccount) Then Return True
		Using pop As New Chilkat.MailMan
			Dim success As Boolean = pop.UnlockComponent("YOUR_CHILKAT_UNLOCK_CODE")

			pop.PopPassword = emailAccount.Password
			pop.PopUsername = emailAccount.UserID
			pop.MailHost = emailAccount.POP
			pop.MailPort = emailAccount.POPPort
			pop.PopSsl = emailAccount.POPUseEncryption

			If pop.Pop3BeginSession Then
				pop.Pop3EndSession()
				_AccountsAuthenticated.Add(emailAccount)
				Return True
			End If

			Dim sMsg As String = "Email verification failed for " & emailAccount.AccountName & " using login " & emailAccount.UserID & ". POP3 Log is:" & vbCrLf & pop.Pop3SessionLog.ToString
			Logging.Log(sMsg)

			Return False
		End Using
	End Function

	''' <summary>
	''' We can add an emailAccount as Authenticated automatically if we have previously done a testConnection
	''' </summary>
	''' <remarks>This is implemented to minimize successive (multiple) test connections within one session.  It can only be used
	''' after an explicit test connection </remarks>
	Public Function AddToAuthenticatedManually(ByVal emailAccount As IPServicesEmailAccounts.EmailAccount) As Boolean

		If CanAddToAuthenticatedManually(emailAccount) Then
			If _AccountsAuthenticated.Exists(Function(x) x.AccountName = emailAccount.AccountName) = False Then
				_AccountsAuthenticated.Add(emailAccount)
			End If
		Else
			Return False
		End If

		Return True
	End Function

	Private Function CanAddToAuthenticatedManually(ByVal ea As IPServicesEmailAccounts.EmailAccount) As Boolean
		Try
			Return ea.UserID.Length > 0 AndAlso ea.Password.Length > 0
		Catch
			Return False
		End Try
	End Function


	''' <summary>
	''' Get the authentication status for the given email address.
	''' </summary>
	''' <remarks>This method doesn't require the presence of the EmailServerID property value being present on the 
	''' EmailAccount parameter.</remarks>
	Public Function IsAuthenticated(ByVal emailAccount As IPServicesEmailAccounts.EmailAccount) As Boolean
		Return _AccountsAuthenticated.Exists(Function(x) x.AccountName = emailAccount.AccountName)
	End Function

	''' <summary>
	''' In some cases we may only have the account name to retrieve from the collection of IPEmailAccounts for the 
	''' current user.  This mehod will provide that functionality.  We can't assume to be able to find a email account by
	''' searching for a match on email address because of gmail users who can have more than one email address per email 
	''' acount.  One email address can support many other email addrses using lexical subclassing.
	''' </summary>
	''' <param name="emailAccount">An EmailAccount object with the AccountName property populated</param>
	''' <returns>The AuthenticatedEmailAccount object from the list of authenticated accounts matching by the given account name</returns>
	Public Function GetAuthenticated(ByVal emailAccount As IPServicesEmailAccounts.EmailAccount) As IPServicesEmailAccounts.EmailAccount
		Return _AccountsAuthenticated.FirstOrDefault(Function(x) x.AccountName = emailAccount.AccountName)
	End Function

	Public Sub ClearAuthenticated()
		_AccountsAuthenticated.Clear()
	End Sub

#End Region

#Region " Private Methods "

#End Region


End Class
