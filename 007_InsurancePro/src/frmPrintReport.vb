' Shows a generated HTML report, out.htm from the application directory, in an embedded browser
' inside the main MDI window, and offers print, print preview and page setup with half-inch
' margins. The first Navigated event is the report itself loading; any later navigation, such as
' following a link in the report, reads a selection string from c:\sel.txt and opens the
' payment-history or daily-report form with frmBusiness's date range and the account taken from
' that string. The shared printingRep flag is cleared when this form activates and set when a
' drill-down starts. Each print handler sets margins, header and footer through SetMargins,
' setHeader and setFooter, which return the previous values.
Option Strict Off
Option Explicit On
Friend Class frmPrintReport
    Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' True only until the first Navigated event after Load, so the initial page load is not
	''' treated as a drill-down click.
	''' </summary>
	Dim firstTime As Boolean

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' The form becomes an MDI child of frmMain, and frmMain is shown so the child has a
        ' visible container.
        Me.MdiParent = frmMain
        frmMain.Show()
    End Sub
	
	Private Sub frmPrintReport_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		printingRep = False
	End Sub
	
	Private Sub frmPrintReport_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		topForm = - 1
		Me.Top = 0
		Me.Left = 0
		Me.Size = New System.Drawing.Size(800, 720)
		' Joins the directory and file name with exactly one backslash, for example "C:\App" gives
		' "C:\App\out.htm" and "C:\" gives "C:\out.htm".
		If Microsoft.VisualBasic.Right(My.Application.Info.DirectoryPath, 1) = "\" Then
			IE.Navigate(New System.Uri(My.Application.Info.DirectoryPath & "out.htm"))
		Else
			IE.Navigate(New System.Uri(My.Application.Info.DirectoryPath & "\out.htm"))
		End If
		firstTime = True
		IE.Document.BackColor = System.Drawing.Color.White
	End Sub
	
	Private Sub IE_Navigated(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles IE.Navigated
        Dim strNavigated As String = eventArgs.Url.ToString
        If firstTime = True Then
            firstTime = False
        Else
            ' Any error while reading the file or filling the target form jumps to L0, so the
            ' drill-down is abandoned silently.
            On Error GoTo L0
            Dim sMemoText As String = String.Empty
            FileOpen(2, "c:\sel.txt", OpenMode.Input)
            Input(2, sMemoText)
            FileClose(2)
            printingRep = True
            ' A leading "Inc-" opens payment history; anything else opens the daily report. Both
            ' branches drop the first four characters, so "Inc-ACC12" gives the account "ACC12".
            If Mid(sMemoText, 1, 4) = "Inc-" Then
                selClientID = -1
                WriteAlfAudit("frmPrintReport", "Find Payments click", "view payment details")
                frmPayHistory.Show()
                frmPayHistory.txtStartDate.Value = frmBusiness.dtpStartDate.Value
                frmPayHistory.txtEndDate.Value = frmBusiness.dtpEndDate.Value
                frmPayHistory.cboAccount.Text = Mid(sMemoText, 5, Len(sMemoText) - 4)
                ' Runs the find handler directly so the results load without the user clicking
                ' Find.
                frmPayHistory.btnFind_Click(Nothing, New System.EventArgs())
                frmPayHistory.Show()
            Else
                frmDailyReport.Show()
                frmDailyReport.txtDate.Value = frmBusiness.dtpStartDate.Value
                frmDailyReport.txtTill.Value = frmBusiness.dtpEndDate.Value
                frmDailyReport.cboAccounts.Text = Mid(sMemoText, 5, Len(sMemoText) - 4)
                ' Switches the daily report to the second option before ShowChecks fills it.
                frmDailyReport.optDaily.Item(0).Checked = False
                frmDailyReport.optDaily.Item(1).Checked = True
                frmDailyReport.ShowChecks()
                frmDailyReport.Show()
            End If
L0:
        End If
    End Sub
	Public Sub mnuClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuClose.Click
		Me.Close()
    End Sub

    Private Sub PrintToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        Dim pMargin As printerMargins
        Dim oldMargin As printerMargins
        Dim oldHead As String
        Dim oldFoot As String
        pMargin.margin_bottom = "0.5"
        pMargin.margin_left = "0.5"
        pMargin.margin_right = "0.5"
        pMargin.margin_top = "0.5"
        ' The returned old margins, header and footer are put back once the dialog call returns.
        oldMargin = SetMargins(pMargin)
        oldHead = setHeader("&")
        oldFoot = setFooter("&b&bPage &p of &P")
        IE.ShowPrintDialog()
        SetMargins(oldMargin)
        setHeader(oldHead)
        setFooter(oldFoot)
    End Sub

    Private Sub PrintPreviewToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PrintPreviewToolStripMenuItem.Click
        Dim pMargin As printerMargins
        Dim oldMargin As printerMargins
        Dim oldHead As String
        Dim oldFoot As String
        pMargin.margin_bottom = "0.5"
        pMargin.margin_left = "0.5"
        pMargin.margin_right = "0.5"
        pMargin.margin_top = "0.5"
        oldMargin = SetMargins(pMargin)
        oldHead = setHeader("&")
        oldFoot = setFooter("&b&bPage &p of &P")
        IE.ShowPrintPreviewDialog()
        SetMargins(oldMargin)
        setHeader(oldHead)
        setFooter(oldFoot)
    End Sub

    Private Sub PrinterSetupToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PrinterSetupToolStripMenuItem.Click
        Dim pMargin As printerMargins
        Dim oldMargin As printerMargins
        Dim oldHead As String
        Dim oldFoot As String
        pMargin.margin_bottom = "0.5"
        pMargin.margin_left = "0.5"
        pMargin.margin_right = "0.5"
        pMargin.margin_top = "0.5"
        oldMargin = SetMargins(pMargin)
        oldHead = setHeader("&")
        oldFoot = setFooter("&b&bPage &p of &P")
        ' Unlike the print and preview handlers, the half-inch margins, header and footer stay
        ' applied after this dialog returns.
        IE.ShowPageSetupDialog()
    End Sub

    ''' <summary>
    ''' Same steps as PrintToolStripMenuItem_Click, for a second menu entry.
    ''' </summary>
    Private Sub PrintToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles PrintToolStripMenuItem1.Click
        Dim pMargin As printerMargins
        Dim oldMargin As printerMargins
        Dim oldHead As String
        Dim oldFoot As String
        pMargin.margin_bottom = "0.5"
        pMargin.margin_left = "0.5"
        pMargin.margin_right = "0.5"
        pMargin.margin_top = "0.5"
        oldMargin = SetMargins(pMargin)
        oldHead = setHeader("&")
        oldFoot = setFooter("&b&bPage &p of &P")
        IE.ShowPrintDialog()
        SetMargins(oldMargin)
        setHeader(oldHead)
        setFooter(oldFoot)
    End Sub
End Class
