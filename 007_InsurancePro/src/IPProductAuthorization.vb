Public Class IPProductAuthorization

	Public Shared Function AuthorizeInsurancePro(ByVal AccountID As String, ByRef cache As Cache) As Boolean

		Dim LastHistory As ProductAuthenticationHistory = cache.ProductAuthentication.SingleOrDefault(Function(x) x.ProductCode.ToUpper = "IPWEBS")
		If LastHistory Is Nothing Then
			LastHistory = New ProductAuthenticationHistory
			LastHistory.ProductCode = "IPWEBS"
			LastHistory.LastCheckSuccessful = False
			LastHistory.LastChecked = New DateTime(1900, 1, 1)
		End If

		Dim thisHistory As New ProductAuthenticationHistory
		thisHistory.ProductCode = "IPWEBS"
		thisHistory.LastChecked = Today
		thisHistory.LastCheckSuccessful = False

		Try
			If Not String.IsNullOrEmpty(AccountID) AndAlso AccountID <> "PRISATRO999" AndAlso AccountID <> "999999" Then
				thisHistory.LastCheckSuccessful = PRISATROProductAuthorization.IsProductAuthorized(AccountID, "IPWEBS", LastHistory)

			Else
				'Default to true to allow users to load the trial version
				thisHistory.LastCheckSuccessful = True
			End If
		Catch ex As Exception
			Throw
		Finally
			' insert a product authorization history record
			cache.UpdateProductHistoriesList(thisHistory)
		End Try

		Return thisHistory.LastCheckSuccessful

	End Function

	''' <summary>
	'''returns True if this User Account is the trial account (AccountID = "PRISATRO999") 
	''' </summary>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Shared Function IsTrial(ByVal AccountID As String) As Boolean
		Return String.IsNullOrEmpty(AccountID) OrElse AccountID.ToUpper = "PRISATRO999" OrElse AccountID = "999999"

	End Function
End Class
