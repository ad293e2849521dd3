' Progress form shown as an MDI child of frmMain, placed on load relative to frmMain's explorer
' bar; F1 opens help for this form's name and Escape closes it.
Option Strict Off
Option Explicit On
Friend Class frmProgress
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Me.MdiParent = frmMain
        frmMain.Show()
    End Sub

    Private Sub frmProgress_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Top is a third of the gap between the explorer bar's height and this form's height; Left
        ' centres the form in frmMain's width, then shifts it left by the explorer bar's width.
        Me.Top = TwipsToPixelsY((PixelsToTwipsY(frmMain.vbalExplorerBarCtl.Height) - PixelsToTwipsY(Me.Height)) / 3)
        Me.Left = TwipsToPixelsX((PixelsToTwipsX(frmMain.Width) - PixelsToTwipsX(Me.Width)) / 2 - PixelsToTwipsX(frmMain.vbalExplorerBarCtl.Width))
    End Sub
    Private Sub frmProgress_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case System.Windows.Forms.Keys.F1
                e.Handled = True
                OpenHelpByScreenContext(Me.Name)
            Case System.Windows.Forms.Keys.Escape
                Me.Close()
        End Select
    End Sub
End Class
