''' <summary>
''' The running program (DemoDesktop): its start on the demo database up to frmMain, the screens frmMain's menus
''' open, a client found by Find Client's search, and a legacy ACORD form page filled, saved and opened again.
''' </summary>
<Collection("desktop")>
Public Class DesktopTests

    Private ReadOnly desktop As DemoDesktop

    Public Sub New(fixture As DemoDesktop)
        desktop = fixture
    End Sub

    <Fact>
    Public Sub StartsOnTheDemoDatabaseAndLogsIn()
        Assert.Equal("frmDemo, frmLogin, frmMain as " & DemoDesktop.AgentName, desktop.Session.Screens)
    End Sub

    <Fact>
    Public Sub MenusOpenTheirScreens()
        Dim screens As New Dictionary(Of String, String) From {
            {"mnuAgencyInfo_Click", "frmAgency"}, {"mnuAgents_Click", "frmAgents"}, {"mnuARAP_Click", "frmARAP"},
            {"mnuBank_Click", "frmBank"}, {"mnuCo_Click", "frmCompanies"}, {"mnuComm_Click", "frmCommission"},
            {"mnuContact_Click", "frmContact"}, {"mnuEmail_Click", "frmEmail"}, {"mnuFindPay_Click", "frmPayHistory"},
            {"mnuFollowup_Click", "frmFollowup"}, {"mnuMail_Click", "frmMailCenter"}, {"mnuRater_Click", "frmBridge"},
            {"mnuRecon_Click", "frmReconcile"}, {"mnuRecPay_Click", "frmPayment"}, {"mnuReport_Click", "frmCustom"},
            {"mnuUsers_Click", "frmCurrentLogins"}, {"mnuViewTrans_Click", "frmDownTrans"}, {"mnuViewStatusBar_Click", "frmFindClient"}}
        Dim opened = screens.Keys.Select(Function(handler) handler & ": " & desktop.Session.OpenFromMenu(handler)).ToList()

        Dim expected = screens.Select(Function(s) s.Key & ": " & s.Value)
        Assert.True(expected.SequenceEqual(opened.Select(Function(o) o.Split("'"c)(0).TrimEnd())), String.Join(" / ", opened) & " | " & desktop.Session.Seen)
    End Sub

    <Fact>
    Public Sub FindClientFindsTheClientByNameAndOpensIt()
        Dim rows = desktop.Session.FindClients(desktop.LastName)

        Assert.Equal({StrConv(desktop.Client.ApplicantName, VbStrConv.ProperCase) & "|" & desktop.Client.PolicyNumber & "|" & desktop.Client.RecordID,
                      "Policy Summary - Auto Policy for " & desktop.Client.ApplicantName & " [" & desktop.Client.PolicyNumber & "]"}, rows)
    End Sub

    <Fact>
    Public Sub SavedFormPageOpensWithWhatWasTyped()
        Dim formID = desktop.Session.FillAndSaveSR22(desktop.Client.RecordID, 12, "Cause 2026-CV-0412")

        Assert.True(formID > 0, desktop.Session.Seen)
        Using conn As New SqlConnection(desktop.Demo)
            conn.Open()
            Dim saved As New SqlCommand("SELECT ObjectName + '|' + Description FROM tblSupplementals WHERE id = @id AND OwnerID = @c", conn)
            saved.Parameters.AddWithValue("@id", formID)
            saved.Parameters.AddWithValue("@c", desktop.Client.RecordID)
            Assert.Equal("ACORD SR-22|" & DesktopSession.FormDescription, CStr(saved.ExecuteScalar()))
        End Using
        Assert.Equal("Cause 2026-CV-0412", desktop.Session.OpenSavedSR22(formID, desktop.Client.RecordID, 12))
    End Sub
End Class
