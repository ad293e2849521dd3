Option Strict Off
Option Explicit On

''' <summary>
''' The main screen's buttons: each starts the job of the menu item of the same name on frmMain
''' (with that item's access checks); More Options opens the extended menu (frmExtMenu).
''' </summary>
Friend Class frmMainMenu

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' like the extended menu, the main menu lives inside the main window
        MdiParent = frmMain
    End Sub

    Private Sub frmMainMenu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Top = 0
        Me.Left = 0
    End Sub

    Private Sub btnNewPolicy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNewPolicy.Click
        frmMain.mnuAddClient_Click(sender, e)
    End Sub

    Private Sub btnFindClient_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFindClient.Click
        frmFindClient.Show()
        frmFindClient.BringToFront()
    End Sub

    Private Sub btnReceivePayment_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReceivePayment.Click
        frmMain.mnuRecPay_Click(sender, e)
    End Sub

    Private Sub btnWriteCheck_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnWriteCheck.Click
        frmMain.mnuWriteCheck_Click(sender, e)
    End Sub

    Private Sub btnFindPayments_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFindPayments.Click
        frmMain.mnuFindPay_Click(sender, e)
    End Sub

    Private Sub btnDailyReport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDailyReport.Click
        If Not currentLogin.HasAccessToDailyReports Then
            MsgBox("Sorry. You do not have access to this area. Please contact your Agency Administrator for help", MsgBoxStyle.Critical, "Access not granted")
        Else
            frmDailyReport.Show()
            frmDailyReport.BringToFront()
        End If
    End Sub

    Private Sub btnReminders_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReminders.Click
        frmTaskList.Show()
        frmTaskList.BringToFront()
    End Sub

    Private Sub btnEmail_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEmail.Click
        frmMain.mnuEmail_Click(sender, e)
    End Sub

    Private Sub btnMailCenter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMailCenter.Click
        frmMain.mnuMail_Click(sender, e)
    End Sub

    Private Sub btnContacts_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnContacts.Click
        frmMain.mnuContact_Click(sender, e)
    End Sub

    Private Sub btnAgency_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAgency.Click
        frmMain.mnuAgencyInfo_Click(sender, e)
    End Sub

    Private Sub btnMoreOptions_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMoreOptions.Click
        Me.Hide()
        frmExtMenu.Show()
        frmExtMenu.BringToFront()
    End Sub

End Class
