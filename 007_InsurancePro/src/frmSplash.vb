Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic

Friend Class frmSplash
	Inherits System.Windows.Forms.Form
	
	Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
		Close()
	End Sub
	
    Private Sub frmSplash_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        ' This runs on every activation, so the main form is disabled again each time this window
        ' regains focus; FormClosing is what undoes it.
        frmMain.Enabled = False
    End Sub
	
	Private Sub frmSplash_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Click
		Close()
	End Sub
	
	Private Sub frmSplash_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' Close raises FormClosing, which re-enables the main form before Show makes it visible.
		Close()
		frmMain.Show()
		eventArgs.KeyChar = Chr(KeyAscii)
        ' KeyAscii is read from the key and never changed, so the character is written back as it
        ' was and only a null character is marked handled.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
	End Sub
	
	Private Sub frmSplash_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Both terms are converted with the same scale, so this equals pixel centering: a
        ' 1080-pixel screen and a 300-pixel form give a Top of (1080-300)/2 = 390.
        Me.Top = CInt(TwipsToPixelsY((PixelsToTwipsY(Screen.PrimaryScreen.Bounds.Height) - PixelsToTwipsY(Me.Height)) / 2))
        Me.Left = CInt(TwipsToPixelsX((PixelsToTwipsX(Screen.PrimaryScreen.Bounds.Width) - PixelsToTwipsX(Me.Width)) / 2))

        text_Renamed.Text = "InsurancePro is the perfect agency management and accounting software, specifically designed for Insurance Agencies. The developers of InsurancePro have quality experience in the Insurance Industry, and they truly understand the requirements of running a successful Agency. InsurancePro has been designed to automate your agency in such a way that will save you time and money, while increasing productivity and decreasing workload. " & vbCr & vbCr & "Northwind Systems Ltd. Contact Information: " & vbCr & "1-800-555-0100" & vbCr & "100 Example Street, Suite 100" & vbCr & "Springfield, ST 00000" & vbCr & "email: support@vendor.example" & vbCr & "web:   www.vendor.example" & vbCr

		' Uses the four-part assembly version from the application's metadata.
		Me.lblVersion.Text = "Version " & My.Application.Info.Version.ToString
        Me.Label2.Text = My.Application.Info.Copyright
    End Sub
	
	Private Sub frmSplash_FormClosing(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		frmMain.Enabled = True
	End Sub

    Private Sub Picture_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Picture.Click
        Me.Close()
        frmMain.Show()
    End Sub

    Private Sub frmSplash_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.F1 Then
            e.Handled = True
            ' The form's Name is the context key that picks the help topic.
            OpenHelpByScreenContext(Me.Name)
        End If
    End Sub

    Private Sub llblOpenSourceCredit_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llblOpenSourceCredit.LinkClicked
        llblOpenSourceCredit.LinkVisited = True
        System.Diagnostics.Process.Start("https://www.vendor.example/credits/")
    End Sub
End Class
