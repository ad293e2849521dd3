' Keeps a folder path for an external transfer program and drives that program from it. The path
' lives in ivans.txt beside the application. Load reads it, or writes a default if the file is
' missing. The folder picker and form closing both overwrite it with the text box value. Every
' other button builds its file or command path by appending to txtLoc.Text, so that value must end
' in a backslash, which Load and the picker both enforce.
Option Strict Off
Option Explicit On

Imports Microsoft.Win32
Imports InsurancePro.modGlobal
Imports InsurancePro.modAI2XG

Friend Class frmIvansSetup
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Set true only while the Load handler runs.
    ''' </summary>
    Dim bFormLoading As Boolean

    Private Sub cmdCreate_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCreate.Click

        Dim iFileNumber As Short

        On Error GoTo errhand
        iFileNumber = FreeFile()
        ' Output mode truncates any existing aidown.tmc, so each click rewrites the whole file; if
        ' the Data\Config folder is missing, FileOpen raises an error that errhand reports.
        FileOpen(iFileNumber, txtLoc.Text & "Data\Config\aidown.tmc", OpenMode.Output)
        PrintLine(iFileNumber, "[RECVCLASS]")
        PrintLine(iFileNumber, "Key=AIDOWN")
        PrintLine(iFileNumber, "ClassName=Agency Interface Download")
        PrintLine(iFileNumber, "AllowBatch=A")
        PrintLine(iFileNumber, "LocalPath=C:\AIDOWN")
        PrintLine(iFileNumber, "LocalFileName=%a.DAT")
        PrintLine(iFileNumber, "LocalFileBehavior=I")
        PrintLine(iFileNumber, "DefaultIE_Class=True")
        FileClose(iFileNumber)

        If MsgBox("Setup file Created Successfully!" & vbNewLine & "Would you like to view the setup file?", MsgBoxStyle.YesNo, "View File") = MsgBoxResult.Yes Then
            ' The doubled quotes wrap the path so a folder containing spaces reaches Notepad as a
            ' single argument.
            Shell("Notepad """ & txtLoc.Text & "Data\Config\aidown.tmc""", AppWinStyle.NormalFocus)
        End If
        Exit Sub
errhand:
        MsgBox("Error Creating File!" & vbNewLine & Err.Description, MsgBoxStyle.Critical, "File not Created")

    End Sub

    Private Sub cmdRun_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRun.Click

        On Error GoTo errhand
        ' Shell returns as soon as the process starts; Command1 uses ShellAndWait instead when it
        ' needs to act after the program finishes.
        Shell(txtLoc.Text & "Transman.exe", AppWinStyle.NormalFocus)
        Exit Sub
errhand:
        MsgBox("Error Starting Software!" & vbNewLine & Err.Description, MsgBoxStyle.Critical, "Program Not Started")

    End Sub


    Private Sub cmdSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSave.Click

        'Saves the file location in a configuration file
        Dim fldr As New FolderBrowserDialog
        ' Rooting the browser at My Computer lets the user pick a folder on any drive.
        fldr.RootFolder = Environment.SpecialFolder.MyComputer

        If fldr.ShowDialog() = DialogResult.OK Then
            Dim path As String = fldr.SelectedPath

            If path = "" Then Exit Sub
            ' For example, C:\Data becomes C:\Data\ while C:\ stays as is, so the file names
            ' appended elsewhere join correctly.
            txtLoc.Text = IIf(path.EndsWith("\"), path, path & "\")
            If Not IO.Directory.Exists(txtLoc.Text) Then
                MsgBox("The specified folder does not exist! Please specify a different folder.", MsgBoxStyle.Exclamation, "Wrong Path")
                txtLoc.SelectionStart = 0
                txtLoc.SelectionLength = Len(txtLoc.Text)
                txtLoc.Focus()
                Exit Sub
            End If
            Dim iFileNumber As Short
            iFileNumber = FreeFile()
            ' Reached only after the folder check passes, so Cancel or a missing folder leaves
            ' ivans.txt unchanged.
            FileOpen(iFileNumber, My.Application.Info.DirectoryPath + "\ivans.txt", OpenMode.Output)
            PrintLine(iFileNumber, txtLoc.Text)
            FileClose(iFileNumber)

        End If

    End Sub

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Try
            Dim szcmd As String
            szcmd = Me.txtLoc.Text & "Transman.exe /A"
            ' The /A switch is passed to the program. The prompt below appears only after
            ' ShellAndWait returns, and any exception skips it and goes to the Catch.
            Call ShellAndWait(szcmd)
            If MsgBox("Download Session Complete!" & vbNewLine & vbNewLine & "Would you like to Process Downloaded File(s)?", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Process Files") = MsgBoxResult.Yes Then
                frmDownTrans.Show()
                frmDownTrans.BringToFront()
                frmDownTrans.ProcessFiles()
            End If
        Catch ex As Exception
            MsgBox("Error Starting Download Session!" & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Session Not Started")
        End Try
    End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click

        frmDownTrans.Show()
    End Sub

    Private Sub frmIvansSetup_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim iFileNumber As Short
        iFileNumber = FreeFile()
        ' Writes the text box value on every close, so the path last shown persists even if Save
        ' was never clicked.
        FileOpen(iFileNumber, My.Application.Info.DirectoryPath + "\ivans.txt", OpenMode.Output)
        PrintLine(iFileNumber, txtLoc.Text)
        FileClose(iFileNumber)

    End Sub
    Private Sub frmIvansSetup_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Dim sData As String
        Dim iFileNumber As Short
        bFormLoading = True
        ' The setting is set and saved each time this form loads.
        My.Settings.isUsingIvansDotNet = True
        My.Settings.Save()
        iFileNumber = FreeFile()
        If Not System.IO.File.Exists(My.Application.Info.DirectoryPath + "\ivans.txt") Then
            txtLoc.Text = "C:\IVANS\TM.NET\"
            FileOpen(iFileNumber, My.Application.Info.DirectoryPath + "\ivans.txt", OpenMode.Output)
            PrintLine(iFileNumber, txtLoc.Text)
            FileClose(iFileNumber)
        Else
            FileOpen(iFileNumber, My.Application.Info.DirectoryPath + "\ivans.txt", OpenMode.Input)
            ' Only the first line is read; LineInput drops the line ending that PrintLine wrote.
            sData = LineInput(iFileNumber)
            txtLoc.Text = sData
            FileClose(iFileNumber)

        End If

        ' A stored path written without a trailing backslash gets one here; the default path
        ' already ends in one.
        If Not Strings.Right(txtLoc.Text, 1) = "\" Then
            txtLoc.Text = txtLoc.Text + "\"
        End If
        bFormLoading = False

    End Sub


End Class
