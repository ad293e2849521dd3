Public Class PRISATROProductAuthorization

	Public Class AuthenticationAccountPastDueException
		Inherits Exception
		Public UserMessage As String
		Public Sub New(ByVal UIMessage As String)
			UserMessage = UIMessage
		End Sub
	End Class

	Public Class AuthenticationAccountNoResponse
		Inherits Exception
		Public UserMessage As String
		Public Sub New(ByVal UIMessage As String)
			UserMessage = UIMessage
		End Sub
	End Class

	Public Class AuthenticationAccountException
		Inherits Exception
		Public UserMessage As String
		Public Sub New(ByVal UIMessage As String)
			UserMessage = UIMessage
		End Sub
	End Class

	Public Shared Function IsProductAuthorized(ByVal AccountID As String, ByVal ProductCode As String, ByVal AuthReqHistory As ProductAuthenticationHistory) As Boolean
		Dim prisatroISIProduct As IPIntegration.Integration = WebReferenceHelper.GetIPIntegrationAPI(modGlobal.IsTestOrDeveloperMachine())

		Dim RetCheck As Boolean = prisatroISIProduct.GetProductValidation(AccountID, ProductCode)
		If RetCheck = False Then
			Return False
		End If

		'1. Check if against online database once per day
		Dim DoDatabaseCheck As Boolean = False

		If DateDiff(DateInterval.Day, AuthReqHistory.LastChecked, Today) <> 0 Then
			'different day; so allow it and check online the time when the program was started
			DoDatabaseCheck = True
		Else
			'It's same day, even if we did check against online db and it wasn't successful, we don't want to check again until the next day that we start InsurancePro Suite
			If AuthReqHistory.LastCheckSuccessful = False Then
				DoDatabaseCheck = True
			End If
		End If

		Return DoDatabaseCheck

	End Function

End Class
