' Imports insurance data exported as .DAT files from a configured folder into staging bridgeInfo
' rows, lists the pending rows in a grid, and sends a chosen row to a web service to be committed.
' processFSC turns each file into one new bridgeInfo row, using the record type in each line's
' first field to choose which columns to fill. It deletes a file once it is saved or after a
' failure has been reported. RefreshList fills the grid that CommitBridge searches. Form fields
' processingBridged and bridgeClient switch the list to a single record, and cancelCommitNow lets
' GetOtherInfo stop a commit.
Imports System.Data.SqlClient
Imports System.IO
Imports PRISATRO.Insurance.AU.DataConvert
Imports PRISATRO.Insurance.AU.FileManagement
Imports InsurancePro.Setup

Partial Class frmBridge
    Inherits System.Windows.Forms.Form

    Private Sub processFSC()
        'Loop variables
        Dim currentFile As String = String.Empty
        ' The file number comes from FreeFile and is declared outside the Try so that the outer
        ' Catch can close the same handle.
        Dim inputFileNum As Integer
        ' The last line read is kept outside the loop so that both error handlers can quote it in
        ' the log and in the error email.
        Dim inputLine As String = String.Empty
        'File line values
        Dim tmp As Decimal
        Dim lineArray() As String = Nothing
        'Error variables
        Dim hasError As Boolean = False
        Dim errorMessage As String = String.Empty
        Try
            'Grab the file path that has our data files
            If Directory.Exists(My.Settings.FSCDataFilePath) = False Then Exit Sub
            Dim sFSCFile() As String
            sFSCFile = Directory.GetFiles(My.Settings.FSCDataFilePath)
            Call ShowPanelType(PanelTypes.Processing, "Processing files from FSC")
            Me.Visible = True
            bar.Visible = True
            ' The maximum is one more than the file count, and the guarded increment below never
            ' pushes the value past it, even if the bar did not start at zero.
            bar.Maximum = sFSCFile.Length + 1
            bar.Minimum = 0
            For Each FSCFile As String In sFSCFile
                currentFile = FSCFile
                hasError = False
                If bar.Value < bar.Maximum Then bar.Value += 1
                ' The DIRECTOR.DAT test compares case-sensitively, while the other two tests
                ' uppercase the name first. A file named director.dat in lowercase still ends in
                ' .DAT after ToUpper, so it is processed.
                If (Not (FSCFile.EndsWith("DIRECTOR.DAT"))) AndAlso
                    (Not (FSCFile.ToUpper.EndsWith("DIRECTOR.TXT"))) AndAlso
                    FSCFile.ToUpper.EndsWith(".DAT") Then
                    inputFileNum = FreeFile()
                    Call FileOpen(inputFileNum, FSCFile, OpenMode.Input)
                    ' The first line of each file is read and thrown away, so it is never parsed
                    ' as a record. On an empty file LineInput fails at end of file, and control
                    ' passes to the outer Catch.
                    inputLine = LineInput(inputFileNum)
                    ' WHERE 0 = 1 returns no rows but still gives the recordset bridgeInfo's
                    ' columns, so AddNew can build a new row. The encryption pre- and post-query
                    ' wrap the statement.
                    datOther.RecordSource = EncryptionPreQuery & "SELECT " & DecryptedTableSelection("bridgeInfo", "*", "") & " FROM bridgeInfo WITH (nolock) WHERE 0 = 1;" & EncryptionPostQuery()
                    datOther.Refresh2()
                    With datOther.RecordSet
                        ' Defaults are set before any line is read. Columns that no record type
                        ' fills keep known values, and a driver's marital status stays "Single"
                        ' unless a valid value arrives. Assoc = -1 is what lets RefreshList's
                        ' Assoc <> 0 filter list the row.
                        .AddNew()
                        !clientNote = String.Empty
                        !policyType = "Auto"
                        !married1 = "Single"
                        !married2 = "Single"
                        !married3 = "Single"
                        !married4 = "Single"
                        !businessName = String.Empty
                        !clientEmail = String.Empty
                        !Assoc = -1
                        !Coverage = String.Empty
                        !uec = 0
                        !fileNum = String.Empty
                        !quoteStatus = "New Business"
                        !companyFee = 0
                        !agentID = 0
                        !companyID = 0
                        !numDrivers = 0
                        !numVeh = 0
                        'numDrivers and numVeh are used to get the order of what vehicle/driver
                        'Total populated drivers/vehicles of the same type = numDrivers/numVeh
                        tmp = 0
                        ' The loop stops at end of file or as soon as hasError is set, either by a
                        ' parse failure or by an invalid policy term.
                        While Not EOF(inputFileNum) AndAlso Not hasError
                            inputLine = LineInput(inputFileNum)
                            ' Blank or whitespace-only lines are skipped before parsing, so they
                            ' never reach the record-type switch.
                            If Not Trim(inputLine) = String.Empty Then
                                Try
                                    lineArray = ParseLineQCSV(inputLine)
                                Catch ex As IO.InvalidDataException

                                    ' Setting hasError stops the loop and skips the Update at the
                                    ' end, so no partial row is saved for this file.
                                    hasError = True
                                    errorMessage = ex.Message

                                    Logging.Log(ex.ToString)
                                    Logging.Log("FSC bridge failed after processing line with contents:" & vbCrLf & "[" & inputLine & "]")

                                    MessageBox.Show(String.Format("The was an error processing file [{0}]." & vbCrLf & vbCrLf & "Reason: {1}" & vbCrLf & "PRISATRO has been notified", FSCFile, ex.Message), String.Format("Invalid File Format [{0}]", FSCFile), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                                    Dim validationError = ex

                                    ' The error email attaches the raw bytes of the failing file,
                                    ' so the report still has its contents after the file is
                                    ' deleted below.
                                    SendErrorReportEmail("<br/><br/>FSC bridge failed after processing line : " & inputLine & "<br/><br/>Line contents:<br/>[" & inputLine & "]", "FSC Bridge Error", validationError,
                                                         New List(Of String) From
                                                         {
                                                            IO.Path.GetFileName(currentFile)
                                                         },
                                                         New List(Of Byte())() From
                                                         {
                                                            IO.File.ReadAllBytes(currentFile)
                                                         })

                                    ' The file is deleted here, so the later delete at the end of
                                    ' the loop is not needed on this path. FileClose still runs
                                    ' after Exit While.
                                    File.Delete(FSCFile)
                                    Exit While
                                End Try

                                ' The first field is the record type. CInt throws for a
                                ' non-numeric value, which aborts the whole run through the outer
                                ' Catch. Types with no Case are ignored.
                                Select Case CInt(lineArray(0))
                                    ' The header fields sit at fixed positions. A short line that
                                    ' lacks index 300 throws and ends the run through the outer
                                    ' Catch. Val turns non-numeric premium text into a number, so
                                    ' "12a" becomes 12 and "abc" becomes 0.
                                    Case 1
                                        '************* HEADER INFORMATION *************
                                        !applicantName = lineArray(3)
                                        !addressStreet = lineArray(4)
                                        !AddressCity = lineArray(5)
                                        !AddressZip = lineArray(6)
                                        !homePhone = lineArray(10)
                                        !workphone = lineArray(19)
                                        !policyEffDate = lineArray(37)
                                        !policyExpDate = lineArray(39)
                                        !premium = Val(lineArray(47))
                                        ' The agent is matched by exact name. When no agent
                                        ' matches, agentID stays 0 and the name is appended to
                                        ' clientNote as "User: name" so it can be resolved by
                                        ' hand.
                                        datBridgeLoad.RecordSource = "SELECT agentID FROM agentInfo WITH (nolock) WHERE agentName = '" & fixApostrophe(lineArray(25)) & "'"
                                        datBridgeLoad.Refresh2()
                                        If Not datBridgeLoad.RecordSet.EOF Then
                                            !agentID = datBridgeLoad.RecordSet!agentID
                                        Else
                                            !clientNote = !clientNote & "User: " & lineArray(25) & vbCrLf
                                        End If
                                        !DnPayType = lineArray(26)
                                        !otherPhone = lineArray(168)
                                        !clientEmail = lineArray(169)
                                        !cellPhone = lineArray(300)
                                    Case 2
                                        '************* DRIVER INFORMATION *************
                                        Dim max As Object = 10
                                        ' Field 2 picks the driver slot. Any value other than 1, 2
                                        ' or 3 goes to slot 4, so a fifth driver line overwrites
                                        ' the fourth, yet numDrivers still counts every driver
                                        ' line.
                                        Select Case lineArray(2)
                                            Case "1"
                                                !lname1 = lineArray(3)
                                                !fname1 = lineArray(4)
                                                !dob1 = lineArray(5)
                                                !gender1 = lineArray(6)
                                                If lineArray(7).Length <= max Then !married1 = lineArray(7)
                                                !dl1 = lineArray(16)
                                                !dlstate1 = lineArray(17)
                                            Case "2"
                                                !lname2 = lineArray(3)
                                                !fname2 = lineArray(4)
                                                !dob2 = lineArray(5)
                                                !gender2 = lineArray(6)
                                                If lineArray(7).Length <= max Then !married2 = lineArray(7)
                                                !dl2 = lineArray(16)
                                                !dlstate2 = lineArray(17)
                                            Case "3"
                                                !lname3 = lineArray(3)
                                                !fname3 = lineArray(4)
                                                !dob3 = lineArray(5)
                                                !gender3 = lineArray(6)
                                                If lineArray(7).Length <= max Then !married3 = lineArray(7)
                                                !dl3 = lineArray(16)
                                                !dlstate3 = lineArray(17)
                                            Case Else
                                                !lname4 = lineArray(3)
                                                !fname4 = lineArray(4)
                                                !dob4 = lineArray(5)
                                                !gender4 = lineArray(6)
                                                If lineArray(7).Length <= max Then !married4 = lineArray(7)
                                                !dl4 = lineArray(16)
                                                !dlstate4 = lineArray(17)
                                        End Select
                                        !numDrivers += 1
                                    Case Is = 3
                                        '*************** VEHICLE INFORMATION *************
                                        Select Case lineArray(2)
                                            Case "1"
                                                !make1 = lineArray(4)
                                                !model1 = lineArray(5)
                                                !vin1 = lineArray(24)
                                                !year1 = lineArray(57)
                                                ' When field 24 gives an empty VIN, the value in
                                                ' field 59 is used instead.
                                                If !vin1 = String.Empty Then !vin1 = lineArray(59)
                                            Case "2"
                                                !make2 = lineArray(4)
                                                !model2 = lineArray(5)
                                                !vin2 = lineArray(24)
                                                !year2 = lineArray(57)
                                                If !vin2 = String.Empty Then !vin2 = lineArray(59)
                                            Case "3"
                                                !make3 = lineArray(4)
                                                !model3 = lineArray(5)
                                                !vin3 = lineArray(24)
                                                !year3 = lineArray(57)
                                                If !vin3 = String.Empty Then !vin3 = lineArray(59)
                                            Case Else
                                                !make4 = lineArray(4)
                                                !model4 = lineArray(5)
                                                !vin4 = lineArray(24)
                                                !year4 = lineArray(57)
                                                If !vin4 = String.Empty Then !vin4 = lineArray(59)
                                        End Select
                                        !numVeh += 1
                                    Case Is = 4
                                        '*************** COVERAGE INFORMATION *************
                                        !bodily = lineArray(3)
                                        ![Property] = lineArray(4)
                                        ' "None" is kept as text. Any other value is treated as
                                        ' thousands, so "5" becomes 5000, and non-numeric text
                                        ' becomes 0 through Val.
                                        If lineArray(5) = "None" Then
                                            !medical = "None"
                                        Else
                                            !medical = Val(lineArray(5)) * 1000
                                        End If
                                        !unbi = lineArray(6)
                                        !comp1 = lineArray(12)
                                        !coll1 = lineArray(13)
                                        !comp2 = lineArray(14)
                                        !coll2 = lineArray(15)
                                        !comp3 = lineArray(16)
                                        !coll3 = lineArray(17)
                                        !comp4 = lineArray(18)
                                        !coll4 = lineArray(19)
                                    Case Is = 6
                                        ' The company is matched by name among non-deleted
                                        ' companies. When none matches, companyID stays 0 and the
                                        ' name is appended to clientNote as "Co: name".
                                        datBridgeLoad.RecordSource = "SELECT companyID FROM companyInfo WITH (nolock) " &
                                                                     "WHERE companyInfo.Deleted = 0 AND coName = '" & fixApostrophe(lineArray(4)) & "'"
                                        datBridgeLoad.Refresh2()
                                        If Not datBridgeLoad.RecordSet.EOF Then
                                            !companyID = datBridgeLoad.RecordSet!companyID
                                        Else
                                            !clientNote = !clientNote & "Co: " & lineArray(4) & vbCrLf
                                        End If

                                        ' A non-numeric term sets hasError. The loop stops, the
                                        ' row is not saved, and the file is not deleted, so it
                                        ' stays in the folder to be corrected and bridged again.
                                        ' For example, "6" is stored as "6 Months".
                                        If Not IsNumeric(lineArray(7)) Then
                                            hasError = True
                                            MessageBox.Show("Policy Term value is invalid or is not in the expected format. Policy Term is expected to be in whole months." & vbCrLf & vbCrLf & "Current Value: [" & lineArray(7) & "]" & vbCrLf & vbCrLf & "Please ensure that all data entered in FSC Rater are in the proper fields and have the correct values then attempt to bridge the data again.", "Error in file: [" & FSCFile & "]", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                        Else
                                            !policyTerm = lineArray(7) & " Months"
                                        End If
                                    ' Field 7 names the coverage, field 6 is the vehicle slot and
                                    ' field 11 is the value. Unlike drivers and vehicles, a slot
                                    ' outside 1 to 4 is dropped rather than sent to slot 4.
                                    Case Is = 14
                                        '*************** additional Cov's **********************
                                        If lineArray(7) = "RENTAL" Then
                                            If lineArray(6) = "1" Then
                                                !rent1 = lineArray(11)
                                            ElseIf lineArray(6) = "2" Then
                                                !rent2 = lineArray(11)
                                            ElseIf lineArray(6) = "3" Then
                                                !rent3 = lineArray(11)
                                            ElseIf lineArray(6) = "4" Then
                                                !rent4 = lineArray(11)
                                            End If
                                        End If
                                        If lineArray(7) = "TOWING" Then
                                            If lineArray(6) = "1" Then
                                                !tow1 = lineArray(11)
                                            ElseIf lineArray(6) = "2" Then
                                                !tow2 = lineArray(11)
                                            ElseIf lineArray(6) = "3" Then
                                                !tow3 = lineArray(11)
                                            ElseIf lineArray(6) = "4" Then
                                                !tow4 = lineArray(11)
                                            End If
                                        End If
                                    ' Type 5 is matched so that it falls into no other branch, but
                                    ' it changes nothing on the row.
                                    Case Is = 5
                                        'Driver Violation
                                End Select
                            End If
                        End While

                        ' The applicant name from the header line is replaced by driver 1's last
                        ' name, a space, then first name before the row is saved.
                        If hasError = False Then
                            !applicantName = !lname1 & " " & !fname1
                            .Update()
                        End If
                    End With

                    ' The handle is closed on both the success path and the parse-failure path.
                    ' The outer Catch closes it on other failures.
                    FileClose(inputFileNum)

                    ' Only a file whose row was saved is deleted here, so the next run does not
                    ' import it again.
                    If hasError = False Then File.Delete(FSCFile)
                End If
            Next FSCFile
        Catch ex As Exception
            ' Any other failure, such as a non-numeric record type or a line too short for an
            ' index, ends the whole run. Files after this one wait until the next run.
            FileClose(inputFileNum)

            Logging.Log(ex.ToString)
            Logging.Log("FSC bridge failed after processing line with contents:" & vbCrLf & "[" & inputLine & "]")

            SendErrorReportEmail("<br/><br/>FSC bridge failed after processing line : " & inputLine & "<br/><br/>Line contents:<br/>[" & inputLine & "]", "FSC Bridge Error", ex,
                                 New List(Of String) From
                                 {
                                    Path.GetFileName(currentFile)
                                 },
                                 New List(Of Byte())() From
                                 {
                                    File.ReadAllBytes(currentFile)
                                 })

            MessageBox.Show("FSC bridge failed: " & vbCrLf & vbCrLf & ex.Message & vbCrLf & "PRISATRO has been notified", "FSC Bridge", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' The failing file is deleted after its bytes have been emailed, so the next run does
            ' not stop on it again.
            File.Delete(currentFile)
        End Try

        'Log Audit
        WriteAlfAudit("frmBridge", "processFSC", "Bridging files from FSC")

        ' The run is audited and the progress UI is cleared whether the files succeeded or not.
        ' The form reload is skipped while loadingThisForm is True.
        lblMessage.Text = String.Empty
        bar.Visible = False

        'Reload form
        If loadingThisForm = False Then Call frmBridge_Load(Me, New System.EventArgs())
    End Sub

    ''' <summary>
    ''' Returns 0 when no agent is chosen. An agent with a flat fee above zero gets that fee
    ''' regardless of the amount. Otherwise the percentage is applied as a fraction: a fee of 200
    ''' with CommissionPercent 0.1 gives 20.
    ''' </summary>
    Private Function CalculateAgentCommission(agencyCommission As Double) As Double

        Dim spcCurrentAgent As Agent = Nothing

        If cboAgent.Text <> "No Agent Selected" Then
            spcCurrentAgent = cboAgent.SelectedItem
        Else
            Return 0
        End If

        Dim commission = CDbl(0.0)
        Dim CommPerc = ToDouble(spcCurrentAgent.CommissionPercent, 0)

        Dim Fee = agencyCommission
        ' Exit Function here returns the Double default of 0, the same result as the earlier
        ' Return 0.
        If cboAgent.Text = "No Agent Selected" OrElse String.IsNullOrEmpty(cboAgent.Text) Then
            Exit Function
        End If

        If spcCurrentAgent.FlatFee > 0 Then
            commission = spcCurrentAgent.FlatFee
        Else
            commission = (Fee * CommPerc)
        End If

        Return commission

    End Function

    ''' <summary>
    ''' The Find button reruns the search with the current filter boxes.
    ''' </summary>
    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        RefreshList()
    End Sub

    ''' <summary>
    ''' Fills the pending-bridge grid in one of two modes: a filtered search of associated rows, or
    ''' the single row bridgeClient when processingBridged is set.
    ''' </summary>
    Private Sub RefreshList()

        Dim CommandText As New System.Text.StringBuilder
        ' Selected is returned as 0 to serve as the grid's selection column. COALESCE makes
        ' OriginalID 0 and OriginalStatus 'NONE' when no linked client row exists, and
        ' CommitBridge relies on that 0.
        Dim Fields As String = " [Selected] = 0, " &
                               "bridgeInfo.clientID AS BridgeID, " &
                               "COALESCE(bridgeInfo.aaClientID, 0) AS OriginalID, " &
                               "bridgeInfo.policyEffDate AS effectiveDate, " &
                               "bridgeInfo.applicantName AS clientName, " &
                               "bridgeInfo.policyNum AS policyNumber, " &
                               "bridgeInfo.premium AS Premium," &
                               "bridgeInfo.CompanyFee AS CompanyFee, " &
                               "bridgeInfo.agencyFee AS policyFee, " &
                               "companyInfo.coName AS companyName, " &
                               "COALESCE(clientInfo.quoteStatus, 'NONE') AS OriginalStatus, " &
                               "COALESCE(bridgeInfo.DnPayType, '') AS Referral," &
                               "bridgeinfo.monthlyPayment, " &
                               "bridgeinfo.downPayment," &
                               "bridgeinfo.policyType ," &
                               "bridgeInfo.clientemail as Email"
        Dim parameters As New List(Of SqlClient.SqlParameter)

        If processingBridged = False Then
            ' Only rows with Assoc other than 0 are listed, which includes the rows processFSC
            ' creates with Assoc = -1.
            CommandText.Append("SELECT " & Fields & " FROM bridgeInfo WITH (nolock) LEFT JOIN companyInfo WITH (nolock) ON bridgeInfo.companyID = companyInfo.companyID LEFT JOIN clientInfo WITH (NOLOCK) ON clientInfo.clientID = bridgeInfo.aaClientID WHERE (bridgeInfo.Assoc <> 0) ")

            If txtFName.Text <> String.Empty Then
                ' The applicant name matches anywhere, while the business name matches only as a
                ' prefix. For example, "Smi" finds "John Smith" and "Smith Co" but not "A Smith
                ' Co".
                CommandText.Append(" AND (bridgeInfo.applicantName LIKE @applicantName  OR bridgeInfo.businessName LIKE @businessName) ")
                parameters.Add(New SqlClient.SqlParameter("applicantName", "%" & txtFName.Text & "%"))
                parameters.Add(New SqlClient.SqlParameter("businessName", txtFName.Text & "%"))
            End If

            If txtPolicy.Text <> String.Empty Then
                CommandText.Append(" AND bridgeInfo.policyNum LIKE @polnum ")
                parameters.Add(New SqlClient.SqlParameter("polnum", "%" & txtPolicy.Text & "%"))
            End If

            If chkDates.Checked = True Then
                CommandText.Append(" AND bridgeInfo.policyEffDate >= @startdate AND bridgeInfo.policyEffDate <= @enddate ")
                ' Both dates are cut to midnight, so an effective date later in the day on the end
                ' date falls outside the range, while a date-only value on that day is included.
                parameters.Add(New SqlClient.SqlParameter("startdate", New Date(txtStartDate.Value.Year, txtStartDate.Value.Month, txtStartDate.Value.Day, 0, 0, 0)))
                parameters.Add(New SqlClient.SqlParameter("enddate", New Date(txtEndDate.Value.Year, txtEndDate.Value.Month, txtEndDate.Value.Day, 0, 0, 0)))
            End If

            CommandText.Append(" ORDER BY bridgeInfo.policyEffDate")

        Else
            ' Single-record mode ignores the filter boxes and returns the row whose clientID
            ' equals bridgeClient.
            CommandText.Append("SELECT " & Fields & " FROM bridgeInfo WITH (nolock) LEFT JOIN companyInfo WITH (nolock) ON bridgeInfo.companyID = companyInfo.companyID LEFT JOIN clientInfo WITH (NOLOCK) ON clientInfo.clientID = bridgeInfo.aaClientID WHERE bridgeInfo.clientID = @id")
            parameters.Add(New SqlClient.SqlParameter("id", bridgeClient))
        End If

        ' The reader is disposed by the Using block once the grid has loaded from it.
        Using dr As SqlDataReader = SqlHelper.ExecuteReader(ServerConfig.ConnectionString, CommandType.Text, CommandText.ToString(), parameters.ToArray)
            rgvPendingBridges.MasterGridViewTemplate.AutoGenerateColumns = False
            ' Existing rows are cleared first so that each search replaces the grid instead of
            ' adding to it.
            rgvPendingBridges.Rows.Clear()

            rgvPendingBridges.MasterGridViewTemplate.LoadFrom(dr)

            ' These column lookups use the aliases in Fields, so renaming an alias there breaks
            ' these lines.
            rgvPendingBridges.MasterGridViewTemplate.Columns("CompanyFee").FormatString = "{0:C}"
            rgvPendingBridges.MasterGridViewTemplate.Columns("CompanyFee").HeaderText = "Company Fee"
            rgvPendingBridges.MasterGridViewTemplate.Columns("CompanyFee").ReadOnly = True

            rgvPendingBridges.MasterGridViewTemplate.Columns("policyFee").FormatString = "{0:C}"
            rgvPendingBridges.MasterGridViewTemplate.Columns("policyFee").HeaderText = "Policy Fee"
            rgvPendingBridges.MasterGridViewTemplate.Columns("policyFee").ReadOnly = True

            rgvPendingBridges.MasterGridViewTemplate.Columns("monthlyPayment").FormatString = "{0:C}"
            rgvPendingBridges.MasterGridViewTemplate.Columns("monthlyPayment").HeaderText = "Monthly Payment"
            rgvPendingBridges.MasterGridViewTemplate.Columns("monthlyPayment").ReadOnly = True

            rgvPendingBridges.MasterGridViewTemplate.Columns("downPayment").FormatString = "{0:C}"
            rgvPendingBridges.MasterGridViewTemplate.Columns("downPayment").HeaderText = "Down Payment"
            rgvPendingBridges.MasterGridViewTemplate.Columns("downPayment").ReadOnly = True

            ' policyType is loaded with the rows but hidden from view.
            rgvPendingBridges.MasterGridViewTemplate.Columns("policyType").IsVisible = False

            ' In single-record mode the one returned row is pre-selected.
            If processingBridged AndAlso rgvPendingBridges.RowCount > 0 Then
                rgvPendingBridges.Rows.Item(0).Cells("selected").Value = True
            End If
        End Using

        ' The count shows the number of rows now in the grid.
        lblMessage.Text = String.Format("{0} record(s) found.", rgvPendingBridges.RowCount)

    End Sub

    ''' <summary>
    ''' Returns the web service's result for the bridge id, or -1 when GetOtherInfo cancels the
    ''' commit.
    ''' </summary>
    Public Function CommitBridge(iBridgeID As Integer) As Integer
        Dim overwritePolicyId As Integer = -1
        ' The row is looked up by BridgeID in the grid as it stands. If the current filter hides
        ' it, RefreshList reruns with the same filters or mode and the lookup is tried once more.
        Dim selectedBridge = (From bridge As Telerik.WinControls.UI.GridViewDataRowInfo
                              In rgvPendingBridges.Rows
                              Where Not bridge.Cells("BridgeID").Value Is Nothing AndAlso
                                 DataConvert.ToInt(bridge.Cells("BridgeID").Value) = iBridgeID).FirstOrDefault

        If selectedBridge Is Nothing Then
            RefreshList()
            selectedBridge = (From bridge As Telerik.WinControls.UI.GridViewDataRowInfo
                              In rgvPendingBridges.Rows
                              Where Not bridge.Cells("BridgeID").Value Is Nothing AndAlso
                                 DataConvert.ToInt(bridge.Cells("BridgeID").Value) = iBridgeID).FirstOrDefault
        End If

        ' OriginalID is 0 when the bridge row has no linked client, so the overwrite test below
        ' needs a value above 0.
        overwritePolicyId = selectedBridge.Cells("OriginalID").Value

        ' GetOtherInfo runs before the request is built and can set cancelCommitNow to stop the
        ' commit.
        GetOtherInfo(iBridgeID)
        If cancelCommitNow = True Then Return -1

        ' The web service endpoint is chosen by whether this is a test or developer machine.
        Dim service = WebReferenceHelper.GetIPAPI(IsTestOrDeveloperMachine)

        Dim request = New IP_API.BridgeRequest()

        ' The authentication string, database id and integration credentials identify the caller
        ' to the service.
        request.AuthenticationString = IPAPI_AUTH.ToString
        request.DatabaseId = AccountInfo.UniqueID.ToString
        request.IntegrationPassword = IntegrationOptions.IntegrationPassword
        request.IntegrationUserName = IntegrationOptions.IntegrationUserID


        request.BridgePolicyId = iBridgeID
        request.ActingAgentId = currentLogin.RecordID

        request.AgencyFee = ToDouble(txtAFee.Text, 0)
        request.NewPolicyNumber = txtPolNum.Text.Trim
        request.PolicyStatus = cboPolicyStatus.SelectedItem
        request.Coverage = cboCov.Text
        request.ReferenceSource = cboReference.Text
        ' Company, location and agent ids are set only when a selection exists. Otherwise they
        ' keep the request's default values.
        If cboCompany.SelectedIndex >= 0 Then
            Dim comp As Company = Nothing
            comp = cboCompany.SelectedItem
            request.CompanyId = comp.RecordID
        End If
        If cboLoc.SelectedIndex >= 0 Then
            Dim AgencyLoc As AgencyLocation = Nothing
            AgencyLoc = cboLoc.SelectedItem
            request.AgencyLocationId = AgencyLoc.RecordID
        End If
        If cboAgent.Text <> "No Agent Selected" Then
            Dim agent As Agent = Nothing
            agent = cboAgent.SelectedItem
            request.AgentOnPolicyId = agent.RecordID
        End If
        ' An existing policy is overwritten only when the checkbox is ticked and the bridge row is
        ' linked to an original client; otherwise -1 is sent.
        If chkOverwrite.Checked AndAlso overwritePolicyId > 0 Then
            request.OverwritePolicyId = overwritePolicyId
        Else
            request.OverwritePolicyId = -1
        End If

        Try
            Return service.fn_CommitBridge(request)

        Catch ex As Exception
            ' Failures are logged and then rethrown with Throw, which keeps the original stack
            ' trace for the caller.
            Logging.Log("Error commiting bridge. Details:" & ex.ToString)
            Throw

        End Try

    End Function
End Class
