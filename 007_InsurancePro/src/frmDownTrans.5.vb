' Imports AL3 download transactions into policy, endorsement, commission and reminder records, and
' runs the folder import that feeds them. Each Add handler reads fields from the current datload
' row and resolves or saves the policy holder through UpdateInfoFromDownloaded. It then logs a
' download entry and calls AddCommissions and AddReminder, so commissions are always built against
' the saved policy, and finally marks the transaction complete. AddCommissions saves an
' agency-level commission and, when that exists, an agent-level one, copying initial amounts into
' clientInfo. ProcessFiles decompresses and reads each chosen file, then moves it into the AIDOWN
' folder under a unique timestamped name.
Imports System.IO
Imports System.Text
Imports ChilkatDotNet4

Partial Friend Class frmDownTrans
    Inherits System.Windows.Forms.Form



#Region "AL3"

#Region "Add Transactions"

    ''' <summary>
    ''' Handles a new-business transaction. lClientID is ByRef, so when a duplicate record is found
    ''' the caller's ID is replaced by the duplicate's ID.
    ''' </summary>
    Private Sub AddAsNewClient(ByRef lClientID As Integer)
        Dim quoteNew As Boolean = False
        Dim sStatus As String = "New Business"

        Dim sApplicantName As String = datload("ApplicantName").Value.ToString
        Dim sPolicyNum As String = datload("PolicyNum").Value.ToString
        ' The company ID is resolved from the transaction file name and carrier name and is used
        ' only as part of the duplicate check here.
        Dim iCompanyID As Integer = FindCompany(lClientID, datload("TransFileName").Value.ToString, datload("coName").Value.ToString)
        Dim strPolicyType = datload("policyType").Value.ToString
        Dim StrEffdate As String = datload("policyEffDate").Value.ToString
        Dim strExpDate As String = datload("policyExpDate").Value.ToString
        Dim iDuplicate As Integer = -1

        ' CDate throws on an empty or unparseable date. ToShortDateString puts both dates into the
        ' current culture's short format before the lookup; a positive result is the ID of the
        ' matching record.
        iDuplicate = CheckForDuplicateRecords(sApplicantName, iCompanyID, strPolicyType, sPolicyNum, CDate(StrEffdate).ToShortDateString, CDate(strExpDate).ToShortDateString)
        If iDuplicate > 0 Then
            Select Case sStatus.ToLower
                Case "New Business".ToLower
                    ' The "dup" prefix passed to UpdateInfoFromDownloaded tells that call the
                    ' policy already exists.
                    sStatus = "dupNewBusiness"
                Case "Re-Issue".ToLower
                    sStatus = "dupRe-Issue"
            End Select
            lClientID = iDuplicate
        End If
        Dim ph As PolicyHolder = UpdateInfoFromDownloaded(quoteNew, lClientID, sStatus)
        ' The log label depends on quoteNew after the update call: "Database Synchronization "
        ' when true, "New Policy Added " otherwise.
        AddDownloadFile(IIf(quoteNew, "Database Synchronization ", "New Policy Added "), ph.RecordID)
        Select Case sStatus.ToLower
            Case "dupNewBusiness".ToLower
                sStatus = "New Business"
            Case "dupRe-Issue".ToLower
                sStatus = "Re-Issue"
        End Select
        ' Commissions are filed as "New Business" whether or not the record was a duplicate.
        AddCommissions(ph, "New Business", Operation.NewBusiness)
        AddReminder("New Policy Added", ph.RecordID)
        DownloadTransactions.TransactionComplete(datload)
    End Sub

    ''' <summary>
    ''' Handles renewal, reinstate and rewrite transactions, with sStatus compared
    ''' case-insensitively. Unlike the new-business path, quoteNew starts as True.
    ''' </summary>
    Private Sub AddAsRenewClient(ByVal lClientID As Integer, ByVal quote As Boolean, ByVal sStatus As String)
        Dim quoteNew As Boolean = True

        Dim sApplicantName As String = datload("ApplicantName").Value.ToString
        Dim sPolicyNum As String = datload("PolicyNum").Value.ToString
        Dim iCompanyID As Integer = FindCompany(lClientID, datload("TransFileName").Value.ToString, datload("coName").Value.ToString)
        Dim strPolicyType = datload("policyType").Value.ToString
        Dim StrEffdate As String = datload("policyEffDate").Value.ToString
        Dim strExpDate As String = datload("policyExpDate").Value.ToString
        ' For renewals only, the incoming client ID is replaced by whatever findRenewalMatch
        ' returns for the applicant, company, type, number and effective date.
        If sStatus.ToLower = "renewal" Then
            Dim clientID As Integer = findRenewalMatch(sApplicantName, iCompanyID, strPolicyType, sPolicyNum, StrEffdate)
            lClientID = clientID
        End If
        Dim iDuplicate As Integer = -1
        iDuplicate = CheckForDuplicateRecords(sApplicantName, iCompanyID, strPolicyType, sPolicyNum, CDate(StrEffdate).ToShortDateString, CDate(strExpDate).ToShortDateString)
        ' A duplicate overrides even a renewal match, because lClientID is reassigned after the
        ' lookup above.
        If iDuplicate > 0 Then
            Select Case sStatus.ToLower
                Case "renewal".ToLower
                    sStatus = "dupRenewal"
                Case "reinstate".ToLower
                    sStatus = "dupReinstate"
                Case "rewrite".ToLower
                    sStatus = "dupRewrite"
            End Select
            lClientID = iDuplicate
        End If

        ' fixedStatus carries the dup-prefixed status into the update call and is then mapped back
        ' for the labels. Example: "renewal" with duplicate ID 42 is saved under "dupRenewal",
        ' then logged as "Renewal Policy Added" with commission transaction "Renewal Business".
        Dim fixedStatus As String = sStatus
        Dim ph As PolicyHolder = UpdateInfoFromDownloaded(quoteNew, lClientID, fixedStatus)
        ' An empty status skips the mapping, which leaves labels such as " Policy Added".
        If Not String.IsNullOrEmpty(sStatus) Then
            Select Case sStatus.ToLower
                Case "duprenewal".ToLower
                    fixedStatus = "Renewal"
                Case "dupreinstate".ToLower
                    fixedStatus = "Reinstate"
                Case "duprewrite".ToLower
                    fixedStatus = "Rewrite"
                Case Else
                    fixedStatus = sStatus
            End Select
        End If
        AddDownloadFile(fixedStatus & " Policy Added", ph.RecordID)
        AddCommissions(ph, fixedStatus & " Business", Operation.Renewal)
        ' Only the reminder text passes through fixApostrophe.
        AddReminder(fixApostrophe(fixedStatus) & " Policy Added", ph.RecordID)
        DownloadTransactions.TransactionComplete(datload)
    End Sub

    ''' <summary>
    ''' Handles a policy change. When no client was matched (ID zero or less) the policy is saved as
    ''' New Business; otherwise its status comes from the quoteStatus field.
    ''' </summary>
    Private Sub AddEndorsement(ByRef lClientID As Integer)
        Dim quoteNew As Boolean = False
        Dim sStatus As String
        If lClientID <= 0 Then
            sStatus = "New Business"
        Else
            sStatus = datload("quoteStatus").Value.ToString
        End If
        Dim ph As PolicyHolder = UpdateInfoFromDownloaded(quoteNew, lClientID, sStatus)
        AddDownloadFile("Policy Change Request", ph.RecordID)
        Dim newEndorsement As New Endorsement
        ' ID -1 marks the endorsement as new. Its ID is read after Save and passed to
        ' AddCommissions so the commission links to it.
        newEndorsement.ID = -1
        newEndorsement.PolicyID = ph.RecordID
        ' Unconvertible values fall back to the SQL minimum date and a zero premium change.
        newEndorsement.EndorsementDate = DataConvert.ToDateTime(datload("endEffDate").Value, DataConvert.SQL_MIN_DATE)
        newEndorsement.PremiumChange = DataConvert.ToDouble(datload("endAmount").Value, 0)
        newEndorsement.Text = DataConvert.ToString(datload("clientNote").Value.ToString, String.Empty)
        newEndorsement.Type = "Policy Change"
        newEndorsement.Save()

        AddCommissions(ph, "Policy Change", Operation.PolicyChange, newEndorsement.ID, newEndorsement)
        AddReminder("Endorsement", ph.RecordID)
        DownloadTransactions.TransactionComplete(datload)
    End Sub

    ''' <summary>
    ''' Handles a cancellation: the policy is saved with status "Cancelled" and a cancellation
    ''' commission and reminder are added.
    ''' </summary>
    Private Sub AddCancel(ByRef lClientID As Integer)
        Dim quoteNew As Boolean = False
        Dim sStatus As String = "Cancelled"
        Dim ph As PolicyHolder = UpdateInfoFromDownloaded(quoteNew, lClientID, sStatus)
        AddDownloadFile("Policy Cancellation Request", ph.RecordID)
        AddCommissions(ph, "AL3 Download Cancellation", Operation.Cancellation)
        AddReminder("Cancellation", ph.RecordID)
        DownloadTransactions.TransactionComplete(datload)

    End Sub


#End Region

#Region "Commissions Processing"

    ''' <summary>
    ''' The company comes from the policy holder's link, or from FindCompany when it is unset.
    ''' Nothing is saved when no company is found. Monthly-paid companies get no agency commission,
    ''' which also skips the agent stage.
    ''' </summary>
    Private Sub AddCommissions(ByVal ph As PolicyHolder, _
                               ByVal strTransaction As String, _
                               ByVal Operation As Operation, _
                               Optional ByVal iEndorsementID As Integer = 0, _
                               Optional ByVal endEndorsement As Endorsement = Nothing)

        ' Loaded before any save here, so the agent lookup below sees only commissions that
        ' existed on entry.
        Dim ClientComm As Commissions = LoadCommissions(ph.RecordID)
        Dim cy As Company = Nothing
        Dim coid As Integer = -1


        Dim comminfo As Commission = Nothing


        If ph.CompanyLinkID <= 0 Then
            Dim ics As Integer = FindCompany(DownloadTransactions.lClientID, _
                                             datload("TransFileName").Value.ToString, _
                                             datload("coName").Value.ToString)
            coid = ics
        Else
            coid = ph.CompanyLinkID
        End If


        cy = gCache.Companies.GetCompany(coid)


        If cy IsNot Nothing Then
            ' Links the policy holder to the resolved company in memory.
            ph.CompanyLinkID = cy.companyID
        End If

        If cy IsNot Nothing Then

            If cy.CommissionPaidMonthly = False Then

                Dim valComm As Commission = Nothing

                Dim clientComms = ph.Policy.Commissions.AgencyCommissions

                ' Picks the newest commission that IsCommissionIncluded accepts; the loop below
                ' assigns it only if one exists.
                Dim latestComms = From Comms In clientComms
                                  Where IsCommissionIncluded(Comms)
                                  Select Comms
                                  Order By Comms.CommissionDate Descending
                                  Take 1


                For Each commi As Commission In latestComms
                    valComm = commi
                Next


                ' Fallback: the newest commission of any kind is reused only when its Transaction
                ' contains "CANCEL", compared case-insensitively.
                If valComm Is Nothing Then
                    'now check for cancel

                    Dim vanCom = From Comms In clientComms
                                 Select Comms
                                 Order By Comms.CommissionDate Descending
                                 Take 1

                    For Each rcd As Commission In vanCom
                        If rcd.Transaction.ToUpper.Contains("CANCEL") Then
                            valComm = rcd

                        End If
                    Next
                End If

                ' With nothing to reuse, a new commission is created; ID -1 marks it as new.
                If valComm Is Nothing Then
                    valComm = New Commission
                    valComm.ID = -1

                End If


                'Creating a commission at the policy level
                valComm.AgentID = 0
                valComm.CommissionDate = datload("endEffDate").Value
                valComm.CompanyID = cy.companyID


                Dim dbvar As Double = 0.0

                    ' The commission base is the full endAmount when the company collects
                    ' commission on fees. Otherwise companyfee is subtracted: endAmount 1000 with
                    ' fee 50 gives 950.
                    If cy.CollectCommOnFees = 1 Then
                        dbvar = datload("endAmount").Value
                    Else
                        dbvar = datload("endAmount").Value - datload("companyfee").Value
                    End If


                ' Rate precedence: the policy's own agency rate if positive (950 × 0.1 = 95), then
                ' the CommPer rate, then the company's commissionPercent.
                Dim dbl As Double = ph.Policy.AgencyCommissionRate
                If dbl > 0 Then
                    valComm.Commission = dbvar * dbl
                Else
                    Dim CommRate As Double = 0.0

                    Dim stComm As String = "SELECT {0} AS CommRate " & _
                                           "FROM CommPer WITH (NOLOCK) " & _
                                           "WHERE CompanyID = @coid AND [Type] LIKE @poltype"
                    ' Transaction code RWL reads renewPercent; every other code reads newPercent.
                    ' The policy type is matched with LIKE and both values are passed as
                    ' parameters.
                    If datload("TransCode").Value.ToString.ToUpper = "RWL" Then
                        stComm = String.Format(stComm, "renewPercent")
                    Else
                        stComm = String.Format(stComm, "newPercent")
                    End If

                    CommRate = SqlHelper.ExecuteScalar(Setup.ServerConfig.ConnectionString, CommandType.Text, stComm, _
                                                       New SqlClient.SqlParameter("coid", cy.companyID), _
                                                       New SqlClient.SqlParameter("poltype", datload("policyType").Value))

                    ' A CommPer rate of 0 falls back to the company-wide percentage.
                    If CommRate = 0 Then valComm.Commission = dbvar * cy.commissionPercent Else valComm.Commission = dbvar * CommRate
                End If
                valComm.EndorsementID = iEndorsementID
                ' Marked initial only for the NBS, RWL and SYN codes; this flag decides the
                ' clientInfo updates below.
                valComm.IsInitialCommission = IsNewPolicy(datload("TransCode").Value.ToString)
                valComm.Notes = datload("clientNote").Value.ToString
                valComm.PolicyID = ph.RecordID
                valComm.Deleted = False
                ' The premium is derived from the policy term together with the endorsement date
                ' and amount.
                valComm.Premium = Commission.CalculateTotalPremium(ph.Policy.EffectiveDate, ph.Policy.ExpirationDate, _
                                                                   datload("endEffDate").Value, datload("endAmount").Value)


                valComm.Transaction = strTransaction
                valComm.SaveWebservice()
                ' comminfo records the saved agency commission so the clientInfo update and the
                ' agent stage run only after a save.
                comminfo = valComm

            End If
            If comminfo IsNot Nothing Then
                ' For initial commissions the amount is also copied to
                ' clientInfo.agencyCommission, keyed by the policy ID.
                If comminfo.IsInitialCommission = True Then
                    SqlHelper.ExecuteNonQuery(Setup.ServerConfig.ConnectionString, CommandType.Text, _
                                      "UPDATE clientInfo SET agencyCommission = @comm WHERE clientID = @cid", _
                                      New SqlClient.SqlParameter("comm", comminfo.Commission), _
                                      New SqlClient.SqlParameter("cid", comminfo.PolicyID))
                End If
            End If

            ''------------------------------------------------------------------------------------
            ''-- ADDING COMMISSIONS AT THE AGENT LEVEL
            ''------------------------------------------------------------------------------------
        End If


        ' Agent commissions depend on the agency commission, so this stage runs only when one was
        ' saved above.
        If comminfo IsNot Nothing Then

            With Me

                Dim ag As Agent = Nothing
                ' Any lookup failure is treated as having no agent, so no agent commission is
                ' written.
                Try
                    ag = gCache.Agents.GetAgentByID(ph.AgentLinkID)
                Catch ex As Exception
                    ag = Nothing
                End Try
                Dim agCommi As Commission = Nothing
                If ag IsNot Nothing Then
                    If ag.CommissionPercent > 0 Then
                        ' An agent commission already on file for this agent is reused as is.
                        ' Otherwise a new one is agent percent × agency commission: 0.5 × 95 =
                        ' 47.50, with Premium holding the 95.
                        Dim agComm = From agc In ClientComm.AgentCommissions
                                     Where agc.AgentID = ag.RecordID

                        If agComm.Count < 1 Then
                            Dim coCalcAgComm As New Commission()
                            coCalcAgComm.ID = -1

                            coCalcAgComm.AgentID = ag.RecordID
                            coCalcAgComm.CommissionDate = datload("endEffDate").Value
                            coCalcAgComm.CompanyID = ph.CompanyLinkID
                            coCalcAgComm.Commission = (ag.CommissionPercent * comminfo.Commission)
                            coCalcAgComm.EndorsementID = iEndorsementID
                            coCalcAgComm.IsInitialCommission = IsNewPolicy(datload("TransCode").Value)
                            coCalcAgComm.Notes = datload("clientNote").Value.ToString
                            coCalcAgComm.PolicyID = ph.RecordID
                            coCalcAgComm.Premium = comminfo.Commission
                            coCalcAgComm.Transaction = strTransaction
                            coCalcAgComm.SaveWebservice()
                            agCommi = coCalcAgComm
                        Else
                            agCommi = agComm(0)
                        End If

                    End If
                End If

                If agCommi IsNot Nothing Then
                    ' Initial agent commissions are copied to clientInfo.agentCommission in the
                    ' same way as the agency amount.
                    If agCommi.IsInitialCommission = True Then
                        SqlHelper.ExecuteNonQuery(Setup.ServerConfig.ConnectionString, CommandType.Text, _
                                                  "UPDATE clientInfo SET agentCommission = @comm WHERE clientID = @cid", _
                                                  New SqlClient.SqlParameter("comm", agCommi.Commission), _
                                                  New SqlClient.SqlParameter("cid", agCommi.PolicyID))
                    End If
                End If
            End With

        End If
    End Sub

    ''' <summary>
    ''' Codes NBS, RWL and SYN, in any case, count as new or initial policies; every other code
    ''' returns False.
    ''' </summary>
    Private Function IsNewPolicy(ByVal strTransactionCode As String) As Boolean
        Select Case strTransactionCode.ToUpper
            Case "NBS", "RWL", "SYN"
                Return True
            Case Else
                Return False
        End Select
    End Function

#End Region
#End Region

    ''' <summary>
    ''' Asks for a download folder and processes every file in it, reporting errors per file. Files
    ''' that are read successfully are moved out of the folder.
    ''' </summary>
    Public Sub ProcessFiles()

        Dim strHomePath As String = Path.Combine(My.Application.Info.DirectoryPath, "AIDOWN")
        modGlobal.BrowsePath = String.Empty
        With New FolderBrowserDialog()
            ' Preselects C:\AIDOWN when it exists; otherwise the dialog opens at its default
            ' location.
            If Directory.Exists("C:\AIDOWN\") Then
                .SelectedPath = "C:\AIDOWN\"
                .RootFolder = Environment.SpecialFolder.MyComputer
            End If
            .ShowNewFolderButton = True
            .Description = "Specify the folder where AL3 files are downloaded."
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then

            Else
                ' Cancelling the dialog returns here, leaving modGlobal.BrowsePath empty.
                Return
            End If
            modGlobal.BrowsePath = .SelectedPath

        End With

        Dim BrowsePath As String = modGlobal.BrowsePath
        If Not Directory.Exists(BrowsePath) Then
            MessageBox.Show("Path does not exist. Please specify correct path and try again.", "Invalid Path", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If

        ' The case-insensitive substring checks warn before touching system or user folders,
        ' because processed files are moved away from the chosen folder.
        If BrowsePath.ToUpper.Contains("PROGRAM") OrElse BrowsePath.ToUpper.Contains("WINDOWS") OrElse BrowsePath.ToUpper.Contains("USER") OrElse BrowsePath.ToUpper.Contains("DESKTOP") OrElse BrowsePath.ToUpper.Contains("DOCUMENTS") Then
            Dim result = MessageBox.Show(String.Format("InsurancePro has detected that you are attempting to run downloads against a directory that may be unsafe ({0}). All files may be forcibly removed from this directory after processing is complete. Are you sure you would like to continue?", BrowsePath), "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            If result = Windows.Forms.DialogResult.No Then
                Return
            End If
        End If

        ' Only files directly in the folder are taken; subfolders are not searched.
        Dim files() = Directory.GetFiles(BrowsePath)
        Dim processedFiles As Integer = 0

        ' Maps each failed file path to its error text; a file gets at most one entry because a
        ' decompression failure skips reading.
        Dim resolvedFiles As New Dictionary(Of String, String)()

        For Each f As String In files
            Try
                ' Both arguments are the same path. A failure here is logged and the file stays
                ' where it is.
                decompressACORD(f, f)
            Catch ex As Exception
                Logging.Log(String.Format("Failed to decompress download file: '{1}'{0}{0}{2}", vbNewLine, f, ex.ToString))
                resolvedFiles.Add(f, "File Decompression failed." & vbNewLine & "Reason: " & ex.Message)
                Continue For
            End Try

            Try
                readAL3(f)
                ' The move runs only after readAL3 succeeds. A read or move failure leaves the
                ' file uncounted, though its transactions may already be partly applied.
                System.IO.File.Move(f, System.IO.Path.Combine(strHomePath, GetCopiedAL3FileName))
                processedFiles += 1
            Catch ex As Exception
                Logging.Log(String.Format("Failed to process download file: '{1}'{0}{0}{2}", vbNewLine, f, ex.ToString))
                resolvedFiles.Add(f, "File Processing failed. All transactions may not have been processed." & vbNewLine & "Reason: " & ex.Message)
            End Try
        Next

        If resolvedFiles.Count > 0 Then
            ' The summary dialog lists the processed count and the error details for each failed
            ' file.
            Dim StrBuilder As New System.Text.StringBuilder(resolvedFiles.Count * 512)
            StrBuilder.Append("Files processed:   ").AppendLine(processedFiles)
            StrBuilder.Append("Files with errors: ").AppendLine(resolvedFiles.Count).AppendLine()
            StrBuilder.AppendLine("Error Details:").Append("-----------------------------------------------------")
            For Each el In resolvedFiles
                StrBuilder.AppendLine()
                StrBuilder.Append("File:   ").AppendLine(el.Key)
                StrBuilder.Append("Error:  ").AppendLine(el.Value)
            Next
            StrBuilder.AppendLine().AppendLine().AppendLine("See debug.txt for more information.")
            Using detailsForm As New frmDetails("Processing Completed with Errors", StrBuilder.ToString, New Size(512, 300))
                detailsForm.ShowDialog()
            End Using
        Else
            MessageBox.Show(String.Format("Files processed and removed: {0}", processedFiles), "Done Processing", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        ' The audit records only the files that were read and moved successfully.
        WriteAlfAudit("frmDownTrans", "ProcessFiles", "Number of AL3 files recieved: " & processedFiles.ToString)
        RefreshView()

    End Sub

    ''' <summary>
    ''' Builds a name from LocalTime with millisecond precision and retries until no file in the
    ''' AIDOWN folder has that name. The retry matters because the 12-hour "hh" format can repeat a
    ''' name. Also creates the folder so the move target exists.
    ''' </summary>
    Private Function GetCopiedAL3FileName() As String
        Dim ppath As String = Path.Combine(My.Application.Info.DirectoryPath, "AIDOWN")
        Directory.CreateDirectory(ppath)
        Dim ret As String = LocalTime.ToString("yyyy.MM.dd hhmmssfff") & ".al3"
        Do Until Not File.Exists(Path.Combine(ppath, ret))
            ret = LocalTime.ToString("yyyy.MM.dd hhmmssfff") & ".al3"
        Loop
        Return ret
    End Function


    ''' <summary>
    ''' Decodes the bytes as ASCII, where non-ASCII bytes become "?", and cuts the text at the first
    ''' NUL. InStr is 1-based, so "ABCDE" followed by a NUL and "xyz" gives "ABCDE".
    ''' </summary>
    Public Function ByteArrayToString(ByRef bytArray() As Byte) As String

        Dim sRes As String = System.Text.Encoding.ASCII.GetString(bytArray)
        Dim iRes As String = InStr(sRes, Chr(0))
        If iRes > 0 Then
            ByteArrayToString = Strings.Left(sRes, iRes - 1)
        Else
            ByteArrayToString = sRes
        End If
    End Function

End Class
