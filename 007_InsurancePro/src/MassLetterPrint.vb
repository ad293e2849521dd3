' Prints one letter for each client in the list through a single print dialog. For every client ID
' of 1 or more, a hidden frmLetterEditor is filled in silently. Its RTF is copied to a shared
' print control and printed to the chosen printer, and the form is then disposed. A note is saved
' for each printed letter, and a mailLog row is added when the user option asks for it. Returns
' Cancel only if the dialog is cancelled, otherwise OK.
Imports System.Drawing.Printing
Imports System.Windows.Forms


Public Module MassLetterPrint

	Public Function Print(ClientID As List(Of Integer), LetterDescription As String, Filename As String) As DialogResult
		Dim PrintDoc As New Printing.PrintDocument
		Dim doc As New PrintDialog

		doc.Document = PrintDoc

		' Cancelling stops before any letter is generated, so no notes or log rows are written.
		If doc.ShowDialog = DialogResult.Cancel Then
			Return DialogResult.Cancel
		End If


		Dim rPrint As New InsurancePro.RichTextBoxPrintCtrl
		Dim rtf As RichTextBox

		For Each nextClientID As Integer In ClientID
			' IDs below 1 are skipped without any message.
			If nextClientID < 1 Then
				Continue For
			End If

			Dim frmLetter As New frmLetterEditor
			frmLetter.ClientID = nextClientID
			frmLetter.SourceLetterDescription = LetterDescription
			frmLetter.SourceLetterFilename = Filename
			frmLetter.Silent = True
			' The form is shown and then hidden at once, and its rtf is read straight after. The
			' letter must therefore be filled in by the time Show returns.
			frmLetter.Show()
			frmLetter.Visible = False
			frmLetter.chkLogo.Visible = False

			rtf = frmLetter.rtf

			' The RTF is copied out before the form is closed and disposed, so printing does not
			' depend on the form.
			rPrint.Rtf = frmLetter.rtf.Rtf


			' Every letter reuses the PrintDocument set up in the dialog, so all of them go to the
			' same printer with the same settings.
			rPrint.PrintDocument = PrintDoc
			rPrint.SelPrint()

			frmLetter.Close()
			frmLetter.Dispose()

			' Written only after SelPrint returns for this client, so clients skipped earlier get
			' no note.
			Dim n As New Note(nextClientID, currentLogin.RecordID, LetterDescription & " printed.") : n.Save()

			' Parameterised insert. The sent date is the local date only, and the amount is 0.
			If modGlobal.UserOptions.LettersAndPaymentsToMailLog Then
				' And "printed" LoggedInUserName in memo.
				Global.SqlHelper.ExecuteNonQuery(Setup.ServerConfig.ConnectionString,
											  CommandType.Text,
											  "INSERT INTO mailLog (clientID, agentID, sentDate, sentFromLoc, sentTo, mailType, recBy, [Memo], checkNum, amount) VALUES (@clientID, @agentID, @sentDate, @sentFromLoc, @sentTo, @mailType, @recBy, @Memo, @checkNum, @amount)",
											  New SqlClient.SqlParameter("@clientID", nextClientID),
											  New SqlClient.SqlParameter("@agentID", currentLogin.RecordID),
											  New SqlClient.SqlParameter("@sentDate", modGlobal.LocalTime.Date),
											  New SqlClient.SqlParameter("@sentFromLoc", "Office"),
											  New SqlClient.SqlParameter("@sentTo", String.Empty),
											  New SqlClient.SqlParameter("@mailType", "Letter - " & LetterDescription),
											  New SqlClient.SqlParameter("@recBy", "Not Postmarked"),
											  New SqlClient.SqlParameter("@Memo", LetterDescription & " was printed by " & currentLogin.Name),
											  New SqlClient.SqlParameter("@checkNum", String.Empty),
											  New SqlClient.SqlParameter("@amount", 0))
			End If
		Next


		Return DialogResult.OK


	End Function

End Module
