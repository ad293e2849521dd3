''' <summary>
''' Shows a loading screen that keeps frmMain disabled until it closes. On load it reads check and
''' time settings from speed.ini, and it records start and end times. On close, if checking is on
''' and the elapsed seconds exceed otd, it shows frmSpeedDialog. F1 opens help, and Shift+Escape
''' closes the form.
''' </summary>
Friend Class frmLoading
	Inherits System.Windows.Forms.Form
    
    Private startTime As Object
    Private endTime As Date
	Dim willCheck As Boolean
	
	Private Sub frmLoading_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim parms() As String
		Dim li As String = vbNullString
		' Any error, including a missing file or a line without "=", jumps to errs, so frmMain is
		' still disabled and timing still starts.
		On Error GoTo errs
		willCheck = False
		FileOpen(1, My.Application.Info.DirectoryPath & "\speed.ini", OpenMode.Input)
		While Not EOF(1)
			Input(1, li)
			parms = Split(li, "=")
			If LCase(parms(0)) = "check" And LCase(parms(1)) = "yes" Then
				willCheck = True
			End If
			If LCase(parms(0)) = "time" Then
				otd = Val(parms(1))
			End If
		End While
		FileClose(1)
errs: 
		startTime = LocalTime()
		frmMain.Enabled = False
	End Sub
	
	Private Sub frmLoading_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        endTime = LocalTime()
		On Error GoTo errs
		If willCheck Then
			Dim dd As Short
            dd = DateDiff(DateInterval.Second, startTime, endTime)
			If System.Math.Abs(dd) > otd Then
				frmSpeedDialog.ShowDialog()
			End If
		End If
errs: 
		frmMain.Enabled = True
	End Sub
	
	Private Sub frmLoading_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim KeyCode As Integer = e.KeyCode
        ' Shift+Escape gives KeyData &H1001B, so this yields 1; adding Ctrl or Alt sets other bits
        ' and gives a different value.
        Dim Shift As Integer = e.KeyData \ &H10000
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            e.Handled = True
            OpenHelpByScreenContext(Me.Name)
            Exit Sub
        End If

        If Shift = 1 And KeyCode = System.Windows.Forms.Keys.Escape Then
            Me.Close()
        End If
    End Sub
End Class
