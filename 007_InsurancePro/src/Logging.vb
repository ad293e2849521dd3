' Appends timestamped lines to a log file chosen by day of the month (debug_01.log to
' debug_31.log) in a Log folder beside the application. The names repeat every month, so once a
' day the current file is deleted if it was last written more than five days earlier. This clears
' the old month's entries before new lines are added. A shared lock serialises writes inside the
' process.
Imports System.IO
Imports System.Threading.Thread

Public Class Logging
	Public Shared MaxFileSize As Integer = 1024 * 1024
	Public Shared FileSizeToDelete As Integer = 5 * MaxFileSize

	Private Shared _BlockingObject As New Object
	''' <summary>
	''' Year 1900 marks "never checked", which forces the check on the first write.
	''' </summary>
	Private Shared _DateLastCheckedFile As Date = New Date(1900, 1, 1)

	Private Shared ReadOnly Property Filename() As String
		Get
			Return Path.Combine(LogDirectory, String.Format("debug_{0:d2}.log", Today.Day))
		End Get
	End Property

	Private Shared ReadOnly Property LogDirectory() As String
		Get
			Return Path.Combine(My.Application.Info.DirectoryPath, "Log")
		End Get
	End Property

	Private Shared ReadOnly Property DayLastCheckedFile As Integer
		Get
			Return _DateLastCheckedFile.Day
		End Get
	End Property


	Public Shared Sub Initialize()
		Directory.CreateDirectory(LogDirectory)
	End Sub

	Private Shared Function NeedToCheckIfNeedToDeleteLogFile() As Boolean
		'//check once per day
		Return _DateLastCheckedFile.Year = 1900 OrElse Not (Logging.DayLastCheckedFile = Today.Day)
	End Function

	Private Shared Function ShouldClearFile() As Boolean
		If NeedToCheckIfNeedToDeleteLogFile() Then
			_DateLastCheckedFile = Today
			Dim LogFilename As String = Filename
			Dim LastWriteTime As Date = File.GetLastWriteTime(LogFilename)
			' A file last written on the same day of the previous month is about 30 days old, so
			' it is deleted. A missing file reports a very old write time, which also gives True,
			' and deleting a missing file does nothing.
			If (DateDiff(DateInterval.Day, LastWriteTime, Today) > 5) Then
				Return True
			End If
		End If
		Return False
	End Function

	Public Shared Function Log(ByVal lineToWrite As String) As Boolean
		Dim attempts As Integer = 0

		' Retries only when the folder is missing, creating it up to five times. Any other error
		' returns False at once. Running out of attempts also returns False, the function's
		' default.
		Do While attempts < 5
			Try
				SyncLock _BlockingObject
					If Logging.ShouldClearFile() Then
						File.Delete(Logging.Filename)
					End If
					' Each entry has millisecond precision, padded to three digits, and is
					' followed by a blank line.
					File.AppendAllText(Logging.Filename, "(" & modGlobal.LocalTime.ToString("MM/dd/yyyy HH:mm:ss") & "." & modGlobal.LocalTime.Millisecond.ToString.PadLeft(3, "0"c) & ") " & lineToWrite + vbCrLf & vbCrLf)
				End SyncLock
				Log = True
				Exit Do
			Catch ex1 As DirectoryNotFoundException
				Directory.CreateDirectory(LogDirectory)
				attempts += 1
			Catch ex As Exception
				Log = False
				Exit Do
			End Try
		Loop

	End Function

End Class
