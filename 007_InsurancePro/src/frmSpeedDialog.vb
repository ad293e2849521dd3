' Lets the user view and change the accepted online transaction delay, or turn its checking off,
' while the main form stays disabled. The delay is held in the shared variable otd and saved to
' speed.ini in the application folder as a check line and a time line. Load disables frmMain and
' FormClosing re-enables it, whichever button closes the form.
Option Strict Off
Option Explicit On
Friend Class frmSpeedDialog
    Inherits System.Windows.Forms.Form

    Private Sub frmSpeedDialog_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Centres the form on the primary screen. For example, a 1080-pixel-high screen and a
        ' 300-pixel form give Top = 390.
        Me.Top = CInt(TwipsToPixelsY((PixelsToTwipsY(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) - PixelsToTwipsY(Me.Height)) / 2))
        Me.Left = CInt(TwipsToPixelsX((PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) - PixelsToTwipsX(Me.Width)) / 2))
        ' CInt rounds otd for display, while the change handler later shows the text exactly as
        ' typed.
        lblMsg.Text = "InsurancePro will show this message if the delay is " & CStr(CInt(otd)) & " seconds or more."
        My.Forms.frmMain.Enabled = False
    End Sub

    Private Sub frmSpeedDialog_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Forms.frmMain.Enabled = True
    End Sub

    Private Sub lblChange_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblChange.Click
        Dim t As String

        ' Offers the current delay as the default. Cancel or an empty entry returns "", which
        ' exits without saving.
        t = InputBox("Please provide how many seconds is acceptable for online transaction delay:", "Online transaction delay", CStr(otd))

        If t = "" Then
            Exit Sub
        End If

        ' Val reads leading digits, so "45s" gives 45, while "abc" gives 0 and prompts again. The
        ' values 10 and 60 themselves pass.
        Do While Val(t) < 10 Or Val(t) > 60
            MsgBox("Online transaction delay must be greater than 10 seconds and less than 60 seconds!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Invalid number")
            t = InputBox("Please provide how many seconds is acceptable for online transaction delay:", "Online transaction delay", CStr(otd))
            If t = "" Then
                Exit Sub
            End If
        Loop

        ' Errors from here on are ignored, so otd and the label still update if speed.ini cannot
        ' be written.
        On Error Resume Next
        ' Output mode truncates the file, so both keys are rewritten each time.
        FileOpen(1, My.Application.Info.DirectoryPath & "\speed.ini", OpenMode.Output)
        PrintLine(1, "check=Yes")
        PrintLine(1, "time=" & t)
        FileClose(1)

        otd = CShort(Val(t))

        lblMsg.Text = "InsurancePro will show this message if the delay is " & t & " seconds or more."
    End Sub

    Private Sub lblOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblOff.Click
        If (MsgBox("Are you sure you would like to turn this feature off?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "Turn off online speed delay checking")) = MsgBoxResult.Yes Then
            On Error Resume Next
            ' Writes check=No with time=15, replacing any saved delay. otd itself is left
            ' unchanged.
            FileOpen(1, My.Application.Info.DirectoryPath & "\speed.ini", OpenMode.Output)
            PrintLine(1, "check=No")
            PrintLine(1, "time=15")
            FileClose(1)
            MsgBox("This option is now turned off", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Successfull")
            Me.Close()
        End If
    End Sub

    Private Sub lblWeb_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblWeb.Click
        RunShellExecute("open", "http://www.netcheck.example/speedtest/index.html", 0, 0, 1)
        Me.Close()
    End Sub

    Private Sub OKButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

    Private Sub frmSpeedDialog_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.F1 Then
            ' Marking the key handled stops further processing of F1 before help opens for this
            ' form's Name.
            e.Handled = True
            OpenHelpByScreenContext(Me.Name)
        End If
    End Sub
End Class
