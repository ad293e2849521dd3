''' <summary>
''' Sets up InsurancePro either with sample data or with account credentials the user types in. The
''' sample path fills in fixed account details and goes straight to UpdateIPConnection. The blank
''' path shows an in-form panel, and its Yes button sends the typed ID and key through a web service
''' check, then TestIPConnection, then UpdateIPConnection. The form hides while these run, shows
''' itself again if any step fails, and closes once they succeed. When the user declines to exit, a
''' dontClose flag lets the next FormClosing be cancelled once, and any close that goes ahead saves
''' dbIsOnline as True.
''' </summary>
Friend Class frmDemo
    Inherits System.Windows.Forms.Form
    Dim formIsLoading As Boolean = True
    ''' <summary>
    ''' Set by btnClose_Click when the user answers No to exiting. FormClosing reads it to cancel
    ''' exactly one close and then clears it.
    ''' </summary>
    Dim dontClose As Boolean = False
    Dim waitingForResponse As Boolean = False
    Dim Response As Microsoft.VisualBasic.MsgBoxResult = MsgBoxResult.No
    Dim secondsPassed As Integer

    Private Sub frmDemo_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If dontClose = True Then
            e.Cancel = True
            dontClose = False
        Else
            ' Every close that is not cancelled marks the database online and saves that setting,
            ' whatever path led to the close.
            My.Settings.dbIsOnline = True
            My.Settings.Save()
        End If
    End Sub

    Private Sub frmDemo_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        If My.Application.Info.DirectoryPath <> String.Empty Then
            'Set the caption styling
            Me.IFormCaption1.CaptionText = "Setup InsurancePro Database"
            Me.Text = "Setup InsurancePro Database"
        End If

        ' Putting the panel at y = 10000 places it far outside the client area, which hides it
        ' without changing Visible. btnBlank_Click later moves it back into view.
        pnlMessage.Location = New Point(0, 10000)
        formIsLoading = False
    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        ' The form closes without a prompt only when the server config has been initialized and
        ' holds a non-empty connection string.
        If Setup.ServerConfig.IsInitialized Then
            If Setup.ServerConfig.ConnectionString <> String.Empty Then
                Me.Close()
                Exit Sub
            End If
        End If

        ' Yes ends the whole application at once through End. No sets dontClose instead.
        If MessageBox.Show("Would you like to exit without completing InsurancePro setup?" & vbNewLine & vbNewLine &
                                         "(Note: You will have to continue setup the next time you start InsurancePro)", "Exit InsurancePro", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            End
        Else
            dontClose = True
        End If
    End Sub

    Private Sub btnSample_Click(sender As System.Object, e As System.EventArgs) Handles btnSample.Click
        Try
            If MessageBox.Show("Are you sure you would like to setup InsurancePro with sample data?",
                               "Setup with Sample Data", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If

            ' Both choice buttons are disabled while setup runs so a second click cannot start
            ' another setup. The Finally block turns them back on in every case, including after
            ' Me.Close.
            btnSample.Enabled = False
            btnBlank.Enabled = False
            ' The form stays hidden during the update and is shown again if UpdateIPConnection
            ' returns False, so the user can choose again.
            Me.Hide()

            Setup.AccountInfo.AccountID = "999999"
            Setup.AccountInfo.UniqueID = New System.Guid("00000000-0000-0000-0000-000000000000")
            If UpdateIPConnection() Then
                Me.Close()
            Else
                Me.Show()
            End If

        Catch ex As Exception
            Logging.Log(ex.ToString)
            MessageBox.Show("An error occurred while setting up InsurancePro. " & vbNewLine & vbNewLine &
                            "Description: " & ex.Message & vbNewLine & vbNewLine &
                            "Please try again or call 1-800-555-0100 ext 4 for support.",
                            "An error has occurred..", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            btnSample.Enabled = True
            btnBlank.Enabled = True
        End Try
    End Sub

    Private Sub btnBlank_Click(sender As System.Object, e As System.EventArgs) Handles btnBlank.Click

        ' Moving the panel from its off-screen spot to (30, 69) shows the credential prompt. Both
        ' buttons stay disabled until btnYes or btnNo handles the prompt.
        pnlMessage.Location = New System.Drawing.Point(30, 69)
        pnlMessage.BringToFront()
        txtAccountID.Focus()

        btnSample.Enabled = False
        btnBlank.Enabled = False
    End Sub

    Private Function TestConfigurationSettings() As Boolean
        Try
            ' Cached agency locations are cleared before the new account details are loaded.
            If gCache IsNot Nothing Then gCache.AgencyLocations.Clear()

            'Validate the configuration in the ServerConfig object with the web service before we 
            'try to attempt a connection
            Setup.AccountInfo.AccountID = txtAccountID.Text.Trim
            ' A malformed unique ID makes the Guid constructor throw a FormatException, which
            ' lands in the Catch block, so the account fields are reset and the error text is
            ' shown.
            Setup.AccountInfo.UniqueID = New System.Guid(txtUniqueID.Text.Trim)
            Using IPSvcs As IPServicesInstallConfig.IPConfiguration = WebReferenceHelper.GetIPInstallAPI(IsTestOrDeveloperMachine())
                ' If the web service configuration cannot be applied, the account details are
                ' blanked and the function exits. Exit Function returns False, and the Finally
                ' block still re-enables both buttons.
                If Not Setup.ServerConfig.InitFromWebObject(IPSvcs.GetConfiguration(IPSERVICES_AUTH, Setup.AccountInfo.ToWebObject)) Then
                    Setup.AccountInfo.AccountID = String.Empty
                    Setup.AccountInfo.UniqueID = Guid.Empty
                    MessageBox.Show("An error occurred while setting up InsurancePro. " & vbNewLine & vbNewLine & vbNewLine & vbNewLine &
                                    "Please try again or call 1-800-555-0100 ext 4 for support.",
                                    "An error has occurred..", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Me.btnSample.Enabled = True
                    Exit Function
                End If
            End Using

            ' The form hides during the connection test and the update and reappears if either
            ' fails. Settings are saved only when both steps succeed.
            Me.Hide()
            If TestIPConnection() Then
                If UpdateIPConnection() Then
                    My.Settings.Save()
                    Me.Close()
                    Return True
                Else
                    Me.Show()
                    Return False
                End If
            Else
                Me.Show()
                Return False
            End If

        Catch ex As Exception
            Setup.AccountInfo.AccountID = String.Empty
            Setup.AccountInfo.UniqueID = Guid.Empty
            Logging.Log(ex.ToString)
            MessageBox.Show("An error occurred while setting up InsurancePro. " & vbNewLine & vbNewLine &
                            "Description: " & ex.Message & vbNewLine & vbNewLine &
                            "Please try again or call 1-800-555-0100 ext 4 for support.",
                            "An error has occurred..", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Finally
            Me.btnSample.Enabled = True
            Me.btnBlank.Enabled = True
        End Try
    End Function

    Private Sub btnYes_Click(sender As System.Object, e As System.EventArgs) Handles btnYes.Click
        ' The panel is moved off-screen before the check runs. The Boolean result of
        ' TestConfigurationSettings is not used here.
        pnlMessage.Location = New Point(0, 10000)

        TestConfigurationSettings()
    End Sub

    Private Sub btnNo_Click(sender As System.Object, e As System.EventArgs) Handles btnNo.Click
        ' Cancelling the prompt hides the panel and turns back on both choices that btnBlank_Click
        ' disabled.
        pnlMessage.Location = New Point(0, 10000)
        Me.btnSample.Enabled = True
        Me.btnBlank.Enabled = True
    End Sub

    Private Sub waitTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles waitTimer.Tick
        ' Counts timer ticks. The value is only incremented here.
        secondsPassed += 1
    End Sub

    Private Sub frmDemo_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' F1 is marked handled and opens help for this screen, using the form's Name.
        If e.KeyCode = Keys.F1 Then
            e.Handled = True
            OpenHelpByScreenContext(Me.Name)
        End If
    End Sub
End Class
