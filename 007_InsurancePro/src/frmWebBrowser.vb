''' <summary>
''' A form that opens the URL given at construction, ties its caption and status label to the
''' browser's page title and status text, and keeps the startup checkbox in step with a saved
''' setting. On first showing it may slide up a one-time tip panel.
''' </summary>
Public Class frmWebBrowser

    Public Sub New(ByVal url As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.WebBrowser1.Navigate(url)
    End Sub

    Private Sub frmWebBrowser_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Me.DataBindings.Add(New Binding("Text", WebBrowser1, "DocumentTitle"))
        Me.lblStatus.DataBindings.Add(New Binding("Text", WebBrowser1, "StatusText"))

        Me.chkShowOnStartup.Checked = My.Settings.Show_BrowserOnStartup
    End Sub

    Private Sub frmWebBrowser_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated
        Me.WebBrowser1.Select()
    End Sub

    Private Sub frmWebBrowser_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        If Me.chkShowOnStartup.Visible AndAlso My.Settings.Show_BlogStartupTip Then
            'Turn off the blog tip
            My.Settings.Show_BlogStartupTip = False
            ' Cleared and saved before any animation, so the tip appears at most once even when
            ' the browser setting keeps it hidden.
            My.Settings.Save()

            If My.Settings.Show_BrowserOnStartup Then

                'Animate the tip up hiding it behind the Chk Show At Startup area
                Dim offset As Integer = Me.pnlBlogStartupTip.Height + 2

                Me.pnlBlogStartupTip.Top += offset
                Me.pnlBlogStartupTip.Show()

                ' Example: a 50-pixel panel gives offset 52, 52 \ 4 = 13, so 14 steps lift it 56
                ' pixels, ending 4 above its start.
                Dim eightFifthsOffset As Integer = offset \ 4
                For i As Integer = 0 To eightFifthsOffset
                    Me.pnlBlogStartupTip.Top -= 4
                    ' Lets the form repaint between steps so the slide is visible.
                    Application.DoEvents()
                Next

            End If
        End If

    End Sub

    Private Sub chkShowOnStartup_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowOnStartup.CheckedChanged
        My.Settings.Show_BrowserOnStartup = Me.chkShowOnStartup.Checked
        My.Settings.Save()
    End Sub

    Private Sub lblBlogStartupTipClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lblBlogStartupTipClose.Click
        Me.pnlBlogStartupTip.Hide()
    End Sub
End Class
