' Manages the grid of downloaded transactions on this form and the temporary violation rows that
' go with them. Grid event handlers let the user match a row to a client, mark rows for import,
' read a row's note or build its download summary, and they colour unmatched clients and invalid
' transaction types. Download summaries are saved through the shared dbCmd1 command and are
' stamped with the current login and machine. Violations are staged in ViolationList and written
' to tempaccidentInfo one at a time. Each insert or update first runs a count query, so duplicate
' rows are skipped and updates touch only rows that exist.
Imports InsurancePro.ReportListType
Imports System.IO.Compression
Imports System.Text
Imports Newtonsoft.Json
Imports PRISATRO.IP.Service.Common
Imports PRISATRO.IP.Service.Common.Models
Imports InsurancePro.ServicesAPI
Imports InsurancePro.ServicesAPI.Managers
Imports IPDataControls
Imports InsurancePro.IPDataControls
Imports InsurancePro.ServicesAPI.Services
Imports InsurancePro.Interfaces

Partial Class frmDownTrans
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Inserts one DownloadSummaries row for a client and supplemental ID, stamped with the
    ''' logged-in agent and agency, the local time and the trimmed machine name. dbCmd1 is shared,
    ''' so its parameters are cleared before and after the insert so no stale values reach the next
    ''' command. The scalar result is not used.
    ''' </summary>
    Private Sub SaveSummaryData(ByVal lClientID As Integer, ByVal strfileContent As String, ByVal SuppID As Integer)
        Dim dtServerCurrentTime As Date
        dtServerCurrentTime = modGlobal.LocalTime
        dbCmd1.CommandText = "INSERT INTO DownloadSummaries (supplementalid,clientID,DownloadSummary, agentID, AgencyId, sysUTCDateCreated, machineName) VALUES (@SuppID, @ClientID, @DownloadSummary, @AgentID, @AgencyID, @DateCreated, @MachineName)"
        dbCmd1.Parameters.Clear()
        dbCmd1.Parameters.AddWithValue("@SuppID", SuppID)
        dbCmd1.Parameters.AddWithValue("@ClientID", lClientID)
        ' A Nothing summary is stored as an empty string, so the parameter always carries a value.
        dbCmd1.Parameters.AddWithValue("@DownloadSummary", If(strfileContent, String.Empty))
        dbCmd1.Parameters.AddWithValue("@AgentID", currentLogin.RecordID)
        dbCmd1.Parameters.AddWithValue("@AgencyID", currentLogin.agencyID)
        dbCmd1.Parameters.AddWithValue("@DateCreated", dtServerCurrentTime)
        dbCmd1.Parameters.AddWithValue("@MachineName", My.Computer.Name.Trim)
        dbCmd1.ExecuteScalar()
        dbCmd1.Parameters.Clear()

    End Sub

    ''' <summary>
    ''' Collapses runs of spaces into one space and caps the result at 40 characters. For example,
    ''' "Mary   Ann  Lee" splits into "Mary","","","Ann","","Lee" and rejoins as "Mary Ann Lee".
    ''' Only pieces after the first are skipped when empty, so a leading space survives: " Ann"
    ''' returns " Ann". The argument itself is not modified.
    ''' </summary>
    Private Function removeSpacesFromName(ByRef str_Renamed As String) As String
        Dim arStr As String()
        Dim sFirstName As String
        arStr = Split(str_Renamed, " ")
        sFirstName = arStr(0)
        For iCount As Integer = 1 To UBound(arStr)
            If arStr(iCount) = String.Empty Then Continue For
            sFirstName = sFirstName & " " & arStr(iCount)
        Next
        ' Strings.Left returns the whole string when it is shorter than 40 characters.
        sFirstName = Strings.Left(sFirstName, 40)
        Return sFirstName
    End Function

    ''' <summary>
    ''' Handles the grid's command buttons. The Notes column loads the stored note, or an
    ''' unsupported-type message, into txtNotes and shows the memo frame. Any other command column
    ''' builds the download summary for that row's transaction, using the client held in
    ''' DownloadTransactions.lClientID.
    ''' </summary>
    Private Sub rgvTransactions_CommandClick(sender As Object, e As EventArgs)
        Dim pCell As Telerik.WinControls.UI.GridCommandCellElement = TryCast(sender, Telerik.WinControls.UI.GridCommandCellElement)
        Dim transactionid As Integer
        If pCell.ColumnInfo.HeaderText = "Notes" Then
            ' A Notes cell whose text is "Notes" has a note in tempInfo. Any other text gets the
            ' fixed message about unsupported transactions.
            If CType(pCell.RowInfo.Cells("Notes").Value, String).ToString = "Notes" Then
                datload.RecordSource = "SELECT clientNote FROM tempInfo WHERE transID = " & CType(pCell.RowInfo.Cells("TransactionID").Value, String).ToString
                datload.Refresh()
                txtNotes.Text = datload("clientNote").Value.ToString
            Else
                txtNotes.Text = "This type of transaction is not currently supported in InsurancePro. This transaction cannot be proccessed/uploaded, and it will be ignored during the upload process. It is recommended to select and delete this transaction to remove it from the list. Please contact Northwind Support at 1-800-555-0100 if you have any questions."
            End If
            fraMemo.Visible = True
        Else
            transactionid = CType(pCell.RowInfo.Cells("TransactionID").Value, String).ToString
            Me.MakeDownloadSummary(transactionid, False, DownloadTransactions.lClientID, "")
        End If

    End Sub

    ''' <summary>
    ''' Only the Client column reacts. It opens the client chooser over all clients, after ClearMe
    ''' resets the chooser's previous state.
    ''' </summary>
    Private Sub rgvTransactions_TextClick(sender As Object, e As Telerik.WinControls.UI.GridViewCellEventArgs)
        Dim pCell As Telerik.WinControls.UI.GridCellElement = TryCast(sender, Telerik.WinControls.UI.GridCellElement)
        Dim header As String = pCell.ColumnInfo.HeaderText

        Select Case header
            Case "Client"
                chooseClientsAll = True
                frmChooseClient.ClearMe()
                frmChooseClient.ShowDialog()

                ' A ClientID of zero or less leaves the row untouched. Otherwise the row shows the
                ' chosen name, stores its ID and is ticked for import, which also makes
                ' CellFormatting paint it as matched.
                If frmChooseClient.ClientID > 0 Then
                    CType(pCell, Telerik.WinControls.RadItem).Text = frmChooseClient.ClientName
                    pCell.RowInfo.Cells("ClientID").Value = frmChooseClient.ClientID
                    pCell.RowInfo.Cells("Import").Value = True
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Flips allSelected and writes the new value into the Import cell of every row. The link text
    ''' then offers the opposite action.
    ''' </summary>
    Private Sub lnkSelect_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        allSelected = Not allSelected
        lnkSelect.Text = IIf(allSelected, "Unselect All", "Select All")
        For Each row As Telerik.WinControls.UI.GridViewDataRowInfo In Me.rgvTransactions.Rows
            row.Cells("Import").Value = allSelected
        Next
    End Sub

    ''' <summary>
    ''' Like the link handler, but sets the selection to the given value instead of toggling it.
    ''' </summary>
    Private Sub CheckAll(ByVal check As Boolean)
        allSelected = check
        lnkSelect.Text = IIf(allSelected, "Unselect All", "Select All")
        For Each row As Telerik.WinControls.UI.GridViewDataRowInfo In Me.rgvTransactions.Rows
            row.Cells("Import").Value = allSelected
        Next
    End Sub

    ''' <summary>
    ''' Colours Client cells by match state: a ClientID of zero or less gets the error colours,
    ''' anything else gets the success colour. Grid cell elements are reused as rows scroll, so each
    ''' branch resets the properties the other branch sets. The inner Catch discards errors raised
    ''' while reading this cell. Only errors outside that block are logged and shown to the user.
    ''' </summary>
    Private Sub rgvTransactions_CellFormatting(sender As Object, e As Telerik.WinControls.UI.CellFormattingEventArgs)
        Try
            Dim header As String = e.CellElement.ColumnInfo.HeaderText
            Dim ex As Exception

            Select Case header
                Case "Client"
                    Try
                        If e.CellElement.RowInfo.Cells("ClientID").Value <= 0 Then
                            e.CellElement.ForeColor = g_clrErrorTextForeColor
                            e.CellElement.BackColor = g_clrErrorTextBackColor
                            ' The error background is only painted when colour-blind mode turns
                            ' DrawFill on. Otherwise only the fore colour marks the cell.
                            If My.Settings.ColorBlindModeEnabled Then
                                CType(e.CellElement, Telerik.WinControls.UI.LightVisualElement).DrawFill = True
                            Else
                                e.CellElement.ResetValue(Telerik.WinControls.UI.LightVisualElement.DrawFillProperty)
                            End If
                        Else
                            e.CellElement.ForeColor = g_clrSuccessColor
                            e.CellElement.ResetValue(Telerik.WinControls.VisualElement.BackColorProperty)
                            CType(e.CellElement, Telerik.WinControls.UI.LightVisualElement).ResetValue(Telerik.WinControls.UI.LightVisualElement.DrawFillProperty)
                        End If
                    Catch ex

                    End Try
            End Select
        Catch ex As Exception
            Logging.Log(ex.ToString)
            MessageBox.Show("Error: " & ex.Message, "An Error Has Occurred..")
        End Try
    End Sub

    ''' <summary>
    ''' Rows whose Transaction cell reads "Invalid Transaction Type" are filled orange with black
    ''' text. Other rows have fill and back colour reset because row elements are reused.
    ''' </summary>
    Private Sub rgvTransactions_RowFormatting(sender As Object, e As Telerik.WinControls.UI.RowFormattingEventArgs)
        If e.RowElement.RowInfo.Cells("Transaction").Value = "Invalid Transaction Type" Then
            CType(e.RowElement, Telerik.WinControls.UI.LightVisualElement).DrawFill = True
            e.RowElement.ForeColor = Color.Black
            e.RowElement.BackColor = Color.Orange
        Else
            e.RowElement.ResetValue(Telerik.WinControls.UI.LightVisualElement.DrawFillProperty)
            e.RowElement.ResetValue(Telerik.WinControls.VisualElement.BackColorProperty)
        End If
    End Sub

    Private Sub rgvTransactions_ToolTipTextNeeded(sender As Object, e As Telerik.WinControls.ToolTipTextNeededEventArgs)
        If TypeOf sender Is Telerik.WinControls.UI.GridDataCellElement Then
            Dim cellelement As Telerik.WinControls.UI.GridDataCellElement = CType(sender, Telerik.WinControls.UI.GridDataCellElement)
            If cellelement IsNot Nothing Then
                ' The error fore colour is set by CellFormatting only for unmatched clients, so
                ' the hint appears only on cells that still need a client.
                If cellelement.ColumnInfo.HeaderText = "Client" AndAlso cellelement.ForeColor = g_clrErrorTextForeColor Then
                    e.ToolTipText = "Double click to match with a current client."
                End If
            End If
        ElseIf TypeOf sender Is Telerik.WinControls.UI.RadButtonElement Then
            Dim theButton As Telerik.WinControls.UI.RadButtonElement = CType(sender, Telerik.WinControls.UI.RadButtonElement)
            e.ToolTipText = theButton.Text
        End If
    End Sub

    ''' <summary>
    ''' Writes the first staged violation in ViolationList to tempaccidentInfo, so the list must
    ''' hold at least one item. The list is cleared only after a successful insert. A duplicate or
    ''' an empty violation returns early and leaves the list as it was. Database errors are rethrown
    ''' after the context is destroyed.
    ''' </summary>
    Private Sub InsertTempViolation()
        Dim tai As tempAccInfo = ViolationList(0)
        Dim violationExists As Boolean = False
        ' A duplicate means the same policy, accident date, violation and driver number already
        ' exist.
        violationExists = checkifViolationExists(tai)
        If violationExists = False Then
            If tai.Violation = String.Empty Then
                Exit Sub
            End If
            Dim ctx = SqlHelper.CreateContext(Setup.ServerConfig.ConnectionString)
            Try
                Dim sqlk As New System.Text.StringBuilder

                sqlk.Append("Insert into tempaccidentInfo (accDate,driverNum,violation,accNotes,applicantName,policyNum,newClient ) ")
                sqlk.Append(" VALUES (@accDate,@driverNum,@violation,@accNotes,@applicantName,@policyNum,@newClient);SELECT @@IDENTITY;")

                Dim params As New List(Of SqlClient.SqlParameter)
                params.Add(New SqlClient.SqlParameter("accDate", tai.AccDate))
                params.Add(New SqlClient.SqlParameter("driverNum", tai.driverNum))
                params.Add(New SqlClient.SqlParameter("violation", tai.Violation))
                params.Add(New SqlClient.SqlParameter("accNotes", tai.AccNotes))
                params.Add(New SqlClient.SqlParameter("applicantName", tai.ApplicantName))
                params.Add(New SqlClient.SqlParameter("policyNum", tai.PolicyNum))
                params.Add(New SqlClient.SqlParameter("newClient", tai.NewCLient))
                ' The identity value returned by SELECT @@IDENTITY is not used.
                SqlHelper.ExecuteScalar(ctx, CommandType.Text, sqlk.ToString, params.ToArray)
                ViolationList.Clear()
            Catch ex As Exception
                Throw
            Finally
                If Not ctx Is Nothing Then
                    SqlHelper.DestroyContext(ctx)
                    ctx = Nothing
                End If
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Renumbers a staged violation's driver from tai.driverNum to driverNumber on rows matching
    ''' the policy, old driver number and applicant. Nothing runs unless the existence check finds
    ''' such a row.
    ''' </summary>
    Private Sub UpdateTempViolationDriverNumber(tai As tempAccInfo, driverNumber As Integer)
        Dim violationDriverExists As Boolean = False

        violationDriverExists = checkifViolationDrExists(tai)
        If violationDriverExists = True Then
            Dim ctx = SqlHelper.CreateContext(Setup.ServerConfig.ConnectionString)
            Try
                Dim sqlk As New System.Text.StringBuilder

                sqlk.Append("Update tempaccidentInfo set driverNum =  @driverNumber ")
                sqlk.Append(" where  policynum=@policynum and driverNum = @driverNum and applicantName = @applicantName")

                Dim params As New List(Of SqlClient.SqlParameter)
                params.Add(New SqlClient.SqlParameter("policyNum", tai.PolicyNum))
                params.Add(New SqlClient.SqlParameter("driverNum", tai.driverNum))
                params.Add(New SqlClient.SqlParameter("applicantName", tai.ApplicantName))
                params.Add(New SqlClient.SqlParameter("driverNumber", driverNumber))

                SqlHelper.ExecuteScalar(ctx, CommandType.Text, sqlk.ToString, params.ToArray)
            Catch ex As Exception
                Throw
            Finally
                If Not ctx Is Nothing Then
                    SqlHelper.DestroyContext(ctx)
                    ctx = Nothing
                End If
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Counts rows with the same policy, accident date, violation and driver. Any count above zero
    ''' means the violation exists. Any error returns False, so InsertTempViolation goes on to
    ''' attempt the insert.
    ''' </summary>
    Private Function checkifViolationExists(tai As tempAccInfo) As Boolean
        Dim ctx = SqlHelper.CreateContext(Setup.ServerConfig.ConnectionString)
        Dim sqlk As New System.Text.StringBuilder

        sqlk.Append("Select count(1) from tempaccidentInfo (nolock) where   policynum=@policynum and accDate = @accDate and violation = @violation and driverNum = @driverNum")

        Dim bEntityExists As Boolean = False
        Try
            Dim params As New List(Of SqlClient.SqlParameter)
            params.Add(New SqlClient.SqlParameter("policyNum", tai.PolicyNum))
            params.Add(New SqlClient.SqlParameter("accDate", tai.AccDate))
            params.Add(New SqlClient.SqlParameter("violation", tai.Violation))
            params.Add(New SqlClient.SqlParameter("driverNum", tai.driverNum))

            Dim nRetVal As Integer = SqlHelper.ExecuteScalar(ctx, CommandType.Text, sqlk.ToString, params.ToArray)
            If nRetVal > 0 Then
                bEntityExists = True
            Else
                bEntityExists = False
            End If
            Return bEntityExists
        Catch ex As Exception
            Return False
        Finally
            If Not ctx Is Nothing Then
                SqlHelper.DestroyContext(ctx)
                ctx = Nothing
            End If
        End Try
    End Function
    ''' <summary>
    ''' Same pattern as checkifViolationExists, but matches on policy, driver number and applicant
    ''' name only. Errors also return False, which makes UpdateTempViolationDriverNumber skip the
    ''' update.
    ''' </summary>
    Private Function checkifViolationDrExists(tai As tempAccInfo) As Boolean
        Dim ctx = SqlHelper.CreateContext(Setup.ServerConfig.ConnectionString)
        Dim sqlk As New System.Text.StringBuilder

        sqlk.Append("Select count(1) from tempaccidentInfo (nolock) where   policynum=@policynum  and driverNum = @driverNum and applicantName=@applicantName ")

        Dim bEntityExists As Boolean = False
        Try
            Dim params As New List(Of SqlClient.SqlParameter)
            params.Add(New SqlClient.SqlParameter("policyNum", tai.PolicyNum))
            params.Add(New SqlClient.SqlParameter("driverNum", tai.driverNum))
            params.Add(New SqlClient.SqlParameter("applicantName", tai.ApplicantName))

            Dim nRetVal As Integer = SqlHelper.ExecuteScalar(ctx, CommandType.Text, sqlk.ToString, params.ToArray)
            If nRetVal > 0 Then
                bEntityExists = True
            Else
                bEntityExists = False
            End If
            Return bEntityExists
        Catch ex As Exception
            Return False
        Finally
            If Not ctx Is Nothing Then
                SqlHelper.DestroyContext(ctx)
                ctx = Nothing
            End If
        End Try
    End Function

End Class
