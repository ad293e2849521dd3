' Holds the event handlers for a bridge form that imports rater data. On load it points the data
' sources at the server, moves a legacy fsc.txt path into settings and runs processFSC, unless a
' bridge is already in progress. It then fills the coverage, reference, company, agent and
' location lists. When processingBridged is set, it commits the bridge for bridgeClient, opens the
' resulting policy and clears both values. The loadingThisForm flag blocks closing until Load
' finishes. The bridge button saves the chosen path, then runs either the FSC or the Accu import.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Text
Imports PRISATRO.Library.Classes.ClassExtensions
Imports PRISATRO.Library.Classes
Imports InsurancePro.BridgeXML
Imports SqlHelper

Partial Friend Class frmBridge
    Inherits System.Windows.Forms.Form

#Region "EVENT HANDLERS"
    Private Sub btnBridgeFromRater_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles btnBridgeFromRater.Click

        ' The form's caption decides the mode: a title containing "FSC" uses the FSC path and
        ' processFSC, and any other title uses the Accu path and installAccu.
        If Me.Text.Contains("FSC") Then
            My.Settings.FSCDataFilePath = txtBridgePath.Text
            My.Settings.Save()
            processFSC()
        Else

            My.Settings.Save()

            My.Settings.AccuAutoDataFilePath = txtBridgePath.Text
            installAccu()
        End If
        ' Both branches end back on the main panel.
        ShowPanelType(PanelTypes.Main, "")

    End Sub

    Private Sub frmBridge_KeyPress(eventSender As System.Object, eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Dim KeyAscii As Short = CShort(Asc(eventArgs.KeyChar))
        ' Enter (ASCII 13) runs the same search as clicking Find.
        If KeyAscii = 13 Then
            btnFind_Click(btnFind, New System.EventArgs())
        End If
        ' The key is written back unchanged, and a zero character is marked handled so it is
        ' swallowed.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub frmBridge_Load(eventSender As System.Object, eventArgs As System.EventArgs) Handles MyBase.Load
        ' While this flag is true, FormClosing cancels any close attempt; it is reset only at the
        ' end of Load.
        loadingThisForm = True
        SetupPanels()

        frmLoading.Show()
        ' DoEvents lets the loading window paint before the cache check, which may take time.
        System.Windows.Forms.Application.DoEvents()
        modGlobal.CheckgCache()

        Me.BringToFront()
        topForm = -1
        Me.Top = CInt(modGlobal.TwipsToPixelsY(200))
        Me.Left = CInt(modGlobal.TwipsToPixelsX(700))

        lblMessage.Text = String.Empty

        datClient.ConnectionString = Setup.ServerConfig.ConnectionString
        datOther.ConnectionString = Setup.ServerConfig.ConnectionString
        datBridgeLoad.ConnectionString = Setup.ServerConfig.ConnectionString

        bar.Visible = False

        txtEndDate.Value = LocalTime().Date
        ' The default range spans the last 30 days; OADate values count days, so subtracting 30
        ' moves back 30 calendar days.
        txtStartDate.Value = Date.FromOADate(LocalTime().Date.ToOADate() - 30)

        datSave.ConnectionString = Setup.ServerConfig.ConnectionString

        ' check for existing FSCBridge server path
        ' or legacy FSC.txt file
        If Not File.Exists(My.Application.Info.DirectoryPath & "\fsc.txt") AndAlso
            My.Settings.FSCDataFilePath.Length = 0 AndAlso My.Settings.AccuAutoDataFilePath.Length = 0 Then
            ' Defaults are written only when there is no legacy file and both saved paths are
            ' empty. The Accu default folder depends on myState.
            My.Settings.FSCDataFilePath = My.Application.Info.DirectoryPath & "\" & "FSCBridge\"
            My.Settings.AccuAutoDataFilePath = "C:\ACCUWIN\" & myState & "\VENDOR\"
            My.Settings.Save()
        Else
            If File.Exists(My.Application.Info.DirectoryPath & "\fsc.txt") Then
                ' The legacy file's text becomes both the FSC and the Accu path. The file is then
                ' deleted, so this migration runs only once.
                My.Settings.FSCDataFilePath = File.ReadAllText(My.Application.Info.DirectoryPath & "\fsc.txt", Encoding.ASCII)
                My.Settings.AccuAutoDataFilePath = My.Settings.FSCDataFilePath
                My.Settings.Save()
                File.Delete(My.Application.Info.DirectoryPath & "\fsc.txt")
            End If
        End If

        ' When re-entered from a bridge run, the FSC scan is skipped and CommitBridge is used
        ' below instead.
        If Not processingBridged Then
            processFSC()
        End If

        Using r = ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text,
                                "SELECT DISTINCT(cov) FROM Coverages WITH (nolock) ORDER BY cov")
            Me.cboCov.Items.Clear()
            Do While r.Read()
                Me.cboCov.Items.Add(r("cov"))
            Loop
        End Using

        Using r = ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, "SELECT DISTINCT([type]) FROM DownPayType WITH (nolock) ORDER BY type")
            cboReference.Items.Clear()
            Do While r.Read
                cboReference.Items.Add(r("type"))
            Loop
        End Using

        ' fill companies.
        gCache.Companies.FillComboBox(cboCompany, Nothing)

        ' fill agents.
        cboAgent.Items.Clear()
        ' The placeholder is added first so that index 0 means no agent is selected.
        cboAgent.Items.Add("No Agent Selected")
        gCache.Agents.FillComboBox(cboAgent, Nothing, False, True, Agents.ShowSet.ActiveOnly)
        If currentLogin.RecordID > 0 Then
            cboAgent.Text = currentLogin.Name
        Else
            cboAgent.SelectedIndex = 0
        End If

        gCache.FillLocationComboBox(UserOptions.RestrictAgentSingleLocation,
                                    currentLogin.RecordID, False, Me.cboLoc)
        ' A location is preselected only when the current agency location has a positive RecordID;
        ' otherwise the list keeps the selection left after filling.
        If currentAgencyLocation.RecordID > 0 Then
            Dim agyLoc = gCache.GetCurrentLocation()
            If agyLoc IsNot Nothing Then
                cboLoc.SelectedValue = agyLoc
            Else
                cboLoc.SelectedIndex = 0
            End If
        End If

        ShowPanelType(PanelTypes.Main, "")

        frmLoading.Close()

        If processingBridged Then
            MyBase.Show()
            Me.BringToFront()

            Dim clientID As Integer = 0
            Try
                ' A non-numeric bridgeClient such as "abc" makes CInt throw; the error is ignored,
                ' clientID stays 0 and the invalid-bridge message is shown.
                clientID = CInt(bridgeClient)
            Catch ex As Exception
            End Try

            If clientID <> 0 Then
                Try
                    Dim policyID = CommitBridge(CInt(bridgeClient))

                    ' Only a positive policy ID counts as success; it sets justBridged and opens
                    ' that policy.
                    If policyID > 0 Then
                        justBridged = True
                        OpenPolicyScreen(False, policyID, Nothing)
                    End If
                Catch ex As Exception
                    ' A failure logs the full exception, shows the short message and refreshes the
                    ' list so the user can retry.
                    Dim err = "There was an error uploading the bridge. Here are the details: " & ex.Message
                    Logging.Log(err & vbCrLf & vbCrLf & ex.ToString)
                    MessageBox.Show(err)
                    RefreshList()
                End Try
            Else
                ' No bridge
                MessageBox.Show("Invalid bridge attempt.")
            End If

            ' All done. We're back from our working with the bridge program, so set reprocess to false and the client back to empty for the next bridge
            processingBridged = False
            ' Both values are cleared on every outcome, so the next load starts as a normal,
            ' non-bridge open.
            bridgeClient = String.Empty
        Else
            RefreshList()
        End If

        loadingThisForm = False
    End Sub

    Private Sub frmBridge_FormClosing(eventSender As System.Object, eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is refused while Load is still running.
        If loadingThisForm Then
            eventArgs.Cancel = True
            Exit Sub
        End If

        ' Closing this form brings back the main menu.
        frmMainMenu.Show()


    End Sub

    Private Sub txtAFee_Leave(eventSender As System.Object, eventArgs As System.EventArgs) Handles txtAFee.Leave
        txtAFee.Text = String.Format("{0:C}", txtAFee.Text)
    End Sub

    Private Sub txtPolNum_Leave(eventSender As System.Object, eventArgs As System.EventArgs) Handles txtPolNum.Leave
        ' Policy numbers are stored in upper case.
        txtPolNum.Text = txtPolNum.Text.ToUpper
    End Sub

#End Region

End Class
