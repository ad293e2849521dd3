' Adds signature handling to any form implementing ISignaturedForm. The button's text holds the
' on/off state, "Use Sign" or "No Sign". SignatureID tracks what is shown: -1 means start from the
' current agent, 0 means the sample image is showing, and any other value is the RecordID of the
' displayed signature. GetNextSignature cycles through cached agents that have a signature,
' downloads the chosen file from cloud storage and loads it into SignatureBox.
Imports System.IO

Public Module ISignaturedFormExtensions

	<System.Runtime.CompilerServices.Extension()>
	Public Sub ToggleSignature(theForm As ISignaturedForm)
		Try
			' Any button text other than the two known labels leaves the form unchanged.
			Select Case theForm.UseSignatureButton.Text
				Case "Use Sign"
					theForm.UseSignatureButton.Text = "No Sign"
					' Only admins get the button that cycles to other agents' signatures.
					theForm.NextSignatureButton.Visible = currentLogin.IsAdmin
					theForm.SignatureBox.Show()
					GetNextSignature(theForm)
				Case "No Sign"
					theForm.UseSignatureButton.Text = "Use Sign"
					theForm.NextSignatureButton.Hide()
					theForm.SignatureBox.Hide()
					' Resetting to -1 makes the next enable start again from the current agent.
					theForm.SignatureID = -1
			End Select
		Catch ex As Exception
			' Any failure puts the form back in the off state, then logs it, emails an error
			' report and tells the user.
			theForm.UseSignatureButton.Text = "Use Sign"
			theForm.NextSignatureButton.Hide()
			theForm.SignatureBox.Hide()
			theForm.SignatureID = -1
			Logging.Log(ex.ToString)
			SendErrorReportEmail(String.Empty, "InsurancePro Runtime Error", ex, Nothing, Nothing)
			MessageBox.Show("Error loading signature!" + vbCrLf + ex.Message, "Error loading signature", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub

	<System.Runtime.CompilerServices.Extension()>
	Public Sub GetNextSignature(theForm As ISignaturedForm)

		If theForm Is Nothing Then Exit Sub
		Dim aProducer As Agent = Nothing

		If theForm.SignatureID = -1 Then
			aProducer = gCache.GetCurrentAgent
		Else
			' Candidate agents keep the cache's order. The cycle below walks this list.
			Dim AllProducers = (From x In gCache.Agents Where x.Signature IsNot Nothing).ToList
			If AllProducers.Count > 0 Then
				If theForm.SignatureID = 0 Then
					aProducer = AllProducers(0)
				Else
					' This is a count of matches, not a position. If the shown ID is no longer in
					' the list, aProducer stays Nothing and the sample image is loaded. Example:
					' with IDs [4, 7, 9] and 9 shown, the next index is 3, which is past the end,
					' so it wraps to 4.
					Dim CurrentIndex = Enumerable.Count(AllProducers, Function(x) x.Signature.RecordID = theForm.SignatureID)
					If CurrentIndex > 0 Then
						Dim NextIndex As Integer = AllProducers.IndexOf(AllProducers.First(Function(x) x.Signature.RecordID = theForm.SignatureID)) + 1
						If NextIndex > AllProducers.Count - 1 Then
							aProducer = AllProducers(0)
						Else
							aProducer = AllProducers(NextIndex)
						End If
					End If
				End If

			End If
		End If

		If aProducer IsNot Nothing AndAlso aProducer.Signature IsNot Nothing Then
			CloudStorage.CSManager.DownloadFile(aProducer.Signature)
			theForm.SignatureID = aProducer.Signature.RecordID
			theForm.SignatureBox.Image = LoadImageFromFile(CloudStorage.CSManager.GetLocalFilePath(aProducer.Signature))
		Else
			' Setting 0 means the next call starts from the first agent that has a signature.
			theForm.SignatureID = 0
			theForm.SignatureBox.Image = LoadImageFromFile(Path.Combine(My.Application.Info.DirectoryPath, "sample.gif"))
			MessageBox.Show("No signature available for current agent.")
		End If
	End Sub
End Module
