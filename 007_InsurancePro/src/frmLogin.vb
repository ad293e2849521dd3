Option Strict Off
Option Explicit On

''' <summary>
''' The login the start (frmMain_Load) requires: the user ID and password of an active, unlocked
''' agent of the agency database (gCache.Agents, read from agentInfo) and the office location to
''' work in. A good login sets currentLogin and currentAgencyLocation, records the login with the
''' user check service and enables the main screen; Cancel ends the program.
''' </summary>
Friend Class frmLogin

    Private Const MAX_ATTEMPTS As Integer = 3
    Private _Attempts As Integer = 0

    Private Sub frmLogin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblMessage.Text = String.Empty
        FillLocations(-1)
    End Sub

    ''' <summary>
    ''' Offers the locations the agent may work in (all locations until an agent is known).
    ''' </summary>
    Private Sub FillLocations(ByVal agentID As Integer)
        Try
            gCache.FillLocationComboBox(False, agentID, False, cboLocation)
            If cboLocation.SelectedIndex < 0 AndAlso cboLocation.Items.Count > 0 Then cboLocation.SelectedIndex = 0
        Catch ex As Exception
            Logging.Log(ex.ToString)
        End Try
    End Sub

    Private Function FindAgent(ByVal userID As String) As Agent
        If String.IsNullOrEmpty(userID) Then Return Nothing
        For Each ag As Agent In gCache.Agents
            If String.Equals(ag.userID.Trim, userID.Trim, StringComparison.OrdinalIgnoreCase) AndAlso Not ag.Deleted Then Return ag
        Next
        Return Nothing
    End Function

    Private Sub txtUserID_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUserID.Leave
        Dim ag As Agent = FindAgent(txtUserID.Text)
        If ag IsNot Nothing Then FillLocations(ag.RecordID)
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' the agents are read again so a password changed on another workstation counts
        gCache.RefreshAgentsCache(True)
        Dim ag As Agent = FindAgent(txtUserID.Text)

        If ag Is Nothing OrElse ag.password <> txtPassword.Text Then
            _Attempts += 1
            lblMessage.Text = "The user ID or password is not correct."
            txtPassword.Clear()
            txtPassword.Focus()
            If _Attempts >= MAX_ATTEMPTS Then
                MessageBox.Show("Too many failed login attempts. InsurancePro will now close.", "Login Failed", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                End
            End If
            Exit Sub
        End If
        If ag.agentActive = 0 Then
            lblMessage.Text = "This agent is not active."
            Exit Sub
        End If
        If ag.bLocked <> 0 Then
            lblMessage.Text = "This login is locked. Please contact your Agency Administrator."
            Exit Sub
        End If
        If cboLocation.Items.Count > 0 AndAlso cboLocation.SelectedItem Is Nothing Then
            lblMessage.Text = "Please choose a location."
            Exit Sub
        End If

        currentLogin = ag
        If TypeOf cboLocation.SelectedItem Is AgencyLocation Then
            currentAgencyLocation = DirectCast(cboLocation.SelectedItem, AgencyLocation)
        Else
            currentAgencyLocation = gCache.AgencyLocations.OrderBy(Function(x) x.RecordID).ElementAtOrDefault(0)
        End If

        RecordLogin()

        frmMain.Enabled = True
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Tells the user check service who logged in where; Shutdown reports the logout of this
    ''' same record. A service that can't be reached doesn't stop the login.
    ''' </summary>
    Private Sub RecordLogin()
        Try
            Dim data As New LoginDataParms
            data.AgencyID = Setup.AccountInfo.AccountID
            data.UniqueID = Setup.AccountInfo.UniqueID
            data.SetComputerNameToCurrent()
            data.SetOSLoginToCurrent()
            data.IPLogin = currentLogin.Name
            If currentAgencyLocation IsNot Nothing Then data.IPLoginLocationID = currentAgencyLocation.RecordID
            data.Active = True
            Dim service As IPServicesUserCheck.UserCheck = WebReferenceHelper.GetIPUserCheckAPI(modGlobal.IsTestOrDeveloperMachine())
            service.LoginPing(IPSERVICES_AUTH, data.ToDataTable)
            ' only a login the service recorded has its logout reported
            IPLoginData = data
        Catch ex As Exception
            Logging.Log(ex.ToString)
        End Try
    End Sub

    Private Sub frmLogin_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' closed with the window's X without a login: the same as Cancel
        If currentLogin Is Nothing Then End
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' nobody logged in: the program does not go on
        End
    End Sub

End Class
