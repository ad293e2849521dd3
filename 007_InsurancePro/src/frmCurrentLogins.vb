' Lists the account's current logins in a grid and lets an admin ask the web service to end one.
' On load the form makes sure an empty table exists, then requests the logins asynchronously. The
' completion handler copies the returned rows into LoginData, turning each location ID into an
' address from the cache. RefreshData then either loads the table into the grid or shows a message
' panel. The first row's ErrorMessage carries the service status, so rows are shown only when it
' reads "SUCCESS".
Imports Telerik.WinControls.UI
Public Class frmCurrentLogins

    ''' <summary>
    ''' Rows follow the schema built by ResetDataTable; if a caller assigns a table before Load,
    ''' Load keeps it instead of building a new one.
    ''' </summary>
    Public Property LoginData As DataTable
    ''' <summary>
    ''' Matches UpdateGridView's signature so that method can re-invoke itself on the grid's thread.
    ''' </summary>
    Public Delegate Sub UpdateGridViewDelegate(ByRef rgv As RadGridView, ByRef dbrdr As IDataReader)

    Private Sub frmCurrentLogins_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The schema must exist before the reply arrives, because SetLoginDataFromWebservice
        ' creates rows with LoginData.NewRow.
        If Me.LoginData Is Nothing Then
            Me.ResetDataTable()

        End If

        Dim wsRequester As IPServicesUserCheck.UserCheck = WebReferenceHelper.GetIPUserCheckAPI(IsTestOrDeveloperMachine())
        ' The handler is attached before the async call starts, so the completion event is not
        ' missed.
        AddHandler wsRequester.GetCurrentLoginsCompleted, AddressOf GetCurrentLoginsReturnedEventHandler
        wsRequester.GetCurrentLoginsAsync(IPSERVICES_AUTH, Setup.AccountInfo.AccountID, Setup.AccountInfo.UniqueID)

    End Sub


    ''' <summary>
    ''' The menu is rebuilt each time it opens, so the admin-only item follows currentLogin.IsAdmin
    ''' at that moment.
    ''' </summary>
    Private Sub rgvLogins_ContextMenuOpening(sender As Object, e As Telerik.WinControls.UI.ContextMenuOpeningEventArgs) Handles rgvLogins.ContextMenuOpening
        Dim ctxlogins As New RadDropDownMenu

        Dim xlsmenu As New RadMenuItem("Export To Excel")
        AddHandler xlsmenu.Click, Sub() Me.ExportToExcel()
        ctxlogins.Items.Add(xlsmenu)

        If currentLogin.IsAdmin Then
            Dim lobmenu As New RadMenuItem("Log user off")
            AddHandler lobmenu.Click, Sub() Me.KillUser()
            ctxlogins.Items.Add(lobmenu)
        End If
        e.ContextMenu = ctxlogins
    End Sub

    Private Sub RefreshData()
        ' Three cases fail: no table, no rows, or a first-row ErrorMessage that is not "SUCCESS"
        ' ignoring case ("Success" passes). Only row 0 is checked.
        If Me.LoginData Is Nothing OrElse Me.LoginData.Rows.Count < 1 OrElse CStr(Me.LoginData.Rows(0)("ErrorMessage")).ToUpper <> "SUCCESS" Then
            If Me.LoginData Is Nothing OrElse Me.LoginData.Rows.Count < 1 Then
                Me.SetScreenToNoDataAvailable("No data was provided to display.")
            Else
                Me.SetScreenToNoDataAvailable(CStr(Me.LoginData.Rows(0)("ErrorMessage")))
            End If
        Else
            Me.UpdateGridView(Me.rgvLogins, Me.LoginData.CreateDataReader)
            Me.SetScreenToDataAvailable("Done")
        End If
    End Sub

    Private Sub UpdateGridView(ByRef rgv As RadGridView, ByRef dbrdr As System.Data.IDataReader)
        ' Invoke runs this same method again on the grid's thread with the same arguments, where
        ' the Else branch does the work.
        If rgv.InvokeRequired Then
            rgv.Invoke(New UpdateGridViewDelegate(AddressOf UpdateGridView), rgv, dbrdr)
        Else
            ' Clearing first means a reload replaces the grid's rows instead of appending to them.
            rgv.Rows.Clear()
            ' LoadFrom fills the designer columns whose FieldName matches; a reader column with no
            ' designer column gets one of its own.
            rgv.MasterGridViewTemplate.AutoGenerateColumns = False
            rgv.MasterGridViewTemplate.LoadFrom(dbrdr)
        End If
    End Sub

    Private Sub ExportToExcel()
        ' An export failure is shown in a message box and not passed to the caller.
        Try
            RadGridToExcel.Export(Me.rgvLogins, True, False, False)
        Catch ex As Exception
            MessageBox.Show(String.Format("Unable to export to Excel. Error: {0}", ex.Message))
        End Try
    End Sub

    ''' <summary>
    ''' Clears LoginData, then copies values by column name. Web columns that LoginData lacks are
    ''' dropped, and LoginData columns that the reply lacks stay DBNull.
    ''' </summary>
    Public Sub SetLoginDataFromWebservice(ByVal WebDataTable As DataTable)
        Me.ResetDataTable()

        Dim newtblrow As DataRow = Nothing

        For Each dr As DataRow In WebDataTable.Rows
            newtblrow = Me.LoginData.NewRow

            For Each dc As DataColumn In WebDataTable.Columns
                Select Case dc.ColumnName.ToUpper
                    Case "IPLOGINLOCATIONID"
                        newtblrow(dc.ColumnName) = dr(dc.ColumnName)
                        ' Example: location ID 3 found in the cache puts its AddressLine1 in
                        ' IPLoginLocation; if the lookup gives Nothing, the text becomes "No
                        ' Location Identified. ID:3".
                        Dim loc As AgencyLocation = gCache.AgencyLocations(CInt(dr(dc.ColumnName)))
                        If Not loc Is Nothing Then
                            newtblrow.Item("IPLoginLocation") = loc.AddressLine1
                        Else
                            newtblrow.Item("IPLoginLocation") = String.Format("No Location Identified. ID:{0}", dr(dc.ColumnName))
                        End If
                    Case Else
                        If Me.LoginData.Columns.Contains(dc.ColumnName) Then
                            newtblrow(dc.ColumnName) = dr(dc.ColumnName)
                        End If
                End Select
            Next

            Me.LoginData.Rows.Add(newtblrow)
        Next

    End Sub

    ''' <summary>
    ''' An existing table keeps its columns and only loses its rows; the 14-column schema is built
    ''' only when LoginData is Nothing.
    ''' </summary>
    Private Sub ResetDataTable()
        If Me.LoginData IsNot Nothing Then
            Me.LoginData.Rows.Clear()
        Else
            Me.LoginData = New DataTable
            Me.LoginData.Columns.Add(New DataColumn("ID", GetType(Integer)))
            Me.LoginData.Columns.Add(New DataColumn("AgencyID", GetType(String)))
            Me.LoginData.Columns.Add(New DataColumn("UniqueID", GetType(System.Guid)))
            Me.LoginData.Columns.Add(New DataColumn("ComputerName", GetType(String)))
            Me.LoginData.Columns.Add(New DataColumn("OSLogin", GetType(String)))
            Me.LoginData.Columns.Add(New DataColumn("IPLogin", GetType(String)))
            Me.LoginData.Columns.Add(New DataColumn("IPLoginLocationID", GetType(Integer)))
            ' Not copied from the reply; SetLoginDataFromWebservice derives it from
            ' IPLoginLocationID.
            Me.LoginData.Columns.Add(New DataColumn("IPLoginLocation", GetType(String)))
            Me.LoginData.Columns.Add(New DataColumn("InitialLoginTime", GetType(Date)))
            Me.LoginData.Columns.Add(New DataColumn("LastCheckinTime", GetType(Date)))
            Me.LoginData.Columns.Add(New DataColumn("Active", GetType(Boolean)))
            Me.LoginData.Columns.Add(New DataColumn("KillSwitch", GetType(Boolean)))
            Me.LoginData.Columns.Add(New DataColumn("ErrorMessage", GetType(String)))
            Me.LoginData.Columns.Add(New DataColumn("Killer", GetType(String)))
        End If
    End Sub

    Private Sub KillUser()

        ' The request is sent only when the user answers Yes.
        If MessageBox.Show("This will shut down InsurancePro for this user. Any unsaved work will be lost. Are you sure?", _
                           "Are you sure?", _
                           MessageBoxButtons.YesNo, _
                           MessageBoxIcon.Exclamation) = DialogResult.Yes Then

            Dim wsRequester As IPServicesUserCheck.UserCheck = WebReferenceHelper.GetIPUserCheckAPI(IsTestOrDeveloperMachine())

            ' Only the first selected row is used. Its ComputerName, OSLogin, IPLogin and ID
            ' identify the session, and currentLogin.userID is sent as the requester.
            Dim xRow As GridViewRowInfo = rgvLogins.SelectedRows.Item(0)

            Dim computerName As String = xRow.Cells("ComputerName").Value
            Dim OSLogin As String = xRow.Cells("OSLogin").Value
            Dim IPLogin As String = xRow.Cells("IPLogin").Value
            Dim UserID As Integer = xRow.Cells("ID").Value

            ' Each call creates its own requester, so the handler is attached to that new instance
            ' only.
            AddHandler wsRequester.KillLoginCompleted, AddressOf KillLoginReturned
            wsRequester.KillLoginAsync(IPSERVICES_AUTH, Setup.AccountInfo.AccountID, Setup.AccountInfo.UniqueID, computerName, OSLogin, IPLogin, UserID, currentLogin.userID)
        End If
    End Sub

    ''' <summary>
    ''' Only updates the status text; the completion's result and any error are not examined.
    ''' </summary>
    Private Sub KillLoginReturned()
        Me.ToolStripStatusLabel1.Text = "Requested User Session Has Been Requested To Terminate"
    End Sub


    Private Sub GetCurrentLoginsReturnedEventHandler(ByVal sender As Object, ByVal e As IPServicesUserCheck.GetCurrentLoginsCompletedEventArgs)
        If e.Error IsNot Nothing Then
            Me.SetScreenToNoDataAvailable(String.Format("Unable to acquire login information. Error: {0}", e.Error.Message))
        Else
            ' Only the first table of the returned data set is read.
            Me.SetLoginDataFromWebservice(e.Result.Tables(0))
            Me.RefreshData()
        End If
    End Sub

    ''' <summary>
    ''' Keeps the panel over the grid but hides the loading image, so the message reads as a final
    ''' state.
    ''' </summary>
    Private Sub SetScreenToNoDataAvailable(ByVal Message As String)
        pnlLoading.Dock = DockStyle.Fill
        pnlLoading.Visible = True
        picLoading.Visible = False
        ToolStripStatusLabel1.Text = Message
    End Sub

    Private Sub SetScreenToDataAvailable(ByVal Message As String)
        pnlLoading.Dock = DockStyle.None
        pnlLoading.Visible = False
        ToolStripStatusLabel1.Text = Message
    End Sub


    ''' <summary>
    ''' Same covering panel as the no-data state, but with the loading image visible.
    ''' </summary>
    Private Sub SetScreenToWaiting(ByVal Message As String)
        pnlLoading.Dock = DockStyle.Fill
        pnlLoading.Visible = True
        picLoading.Visible = True
        ToolStripStatusLabel1.Text = Message
    End Sub
End Class
