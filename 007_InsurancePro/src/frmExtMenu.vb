' Presents an extended menu as an MDI child of frmMain, where a control array of option labels,
' addressed by index, routes the user to other forms. Hovering over a label highlights it and
' resets the other labels. Moving over the form background or Frame clears all highlighting and
' the exit label's underline. Clicking an option usually hides this menu and shows the target
' form, though several options first test a permission flag on currentLogin and show an
' access-denied message instead. The exit label closes this menu and returns to frmMainMenu.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility

Friend Class frmExtMenu
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' The default frmMain instance becomes the MDI container, and it is shown here so the
        ' container is on screen when this child appears.
        MdiParent = frmMain
        frmMain.Show()
    End Sub
    Private Sub frmExtMenu_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' The position is given in twips and converted to pixels separately for each axis, because
        ' the horizontal and vertical conversion factors can differ.
        Me.Top = TwipsToPixelsY(200.0#)
        Me.Left = TwipsToPixelsX(1400.0#)

    End Sub

    ''' <summary>
    ''' Clears the hover state on every option label and removes the exit underline when the pointer
    ''' is over the form itself. Without this, a highlight applied by lblOption_MouseMove would stay
    ''' after the pointer leaves a label. The colors are OLE values converted through
    ''' ColorTranslator.
    ''' </summary>
    Private Sub frmExtMenu_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        Dim lngCounter As Integer
        For lngCounter = 0 To lblOption.Count - 1
            lblOption(lngCounter).Font = FontChangeBold(lblOption(lngCounter).Font, False)
            lblOption(lngCounter).BorderStyle = System.Windows.Forms.BorderStyle.None
            lblOption(lngCounter).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000007)
            lblOption(lngCounter).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
        Next

        lblExit.Font = FontChangeUnderline(lblExit.Font, False)
    End Sub


    Private Sub lblExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblExit.Click
        ' Closing, rather than hiding, ends this menu instance before control passes back to the
        ' default frmMainMenu.
        Me.Close()
        frmMainMenu.Show()

    End Sub

    Private Sub lblExit_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles lblExit.MouseMove


        ' The underline is the hover cue for exit, and it is removed only by the form-level
        ' MouseMove handler.
        lblExit.Font = FontChangeUnderline(lblExit.Font, True)
    End Sub

    Private Sub lblOption_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblOption.Click
        ' Index is the clicked label's position in the lblOption control array, and each Case
        ' opens one destination. An index with no Case, such as 11, falls through the Select and
        ' does nothing.
        Dim Index As Short = lblOption.GetIndex(eventSender)

        Select Case Index


            Case 0  'Add A New Policy
                Me.Hide()
                ' The policy dialog is created as a new instance on each click, while most other
                ' destinations reuse their default instances.
                Dim f As New frmNewPolicyDialog
                f.Show()

            Case 1  'Find existing Policies
                Me.Hide()
                frmFindClient.Show()
                frmFindClient.Refresh()

                'accounting
            Case 2  'Daily Transactions
                ' On denial the menu stays visible, because Me.Hide runs only in the Else branch.
                If currentLogin.HasAccessToDailyReports = False Then

                    Dim intResponse As Short
                    intResponse = MsgBox("Sorry. You do not have access to this area. Please contact your Agency Administrator for help", MsgBoxStyle.Critical, "Access not granted")
                Else
                    Me.Hide()
                    frmDailyReport.Show()
                End If
            Case 3  'Notes/Reminders
                Me.Hide()
                frmTaskList.Show()
            Case 4  'bus reports
                If currentLogin.HasAccessToReports = False Then
                    Dim intResponse As Short
                    intResponse = MsgBox("Sorry. You do not have access to this area. Please contact your Agency Administrator for help", MsgBoxStyle.Critical, "Access not granted")
                    Exit Sub
                Else
                    Me.Hide()
                    frmBusiness.Show()
                End If
                'accounting
            Case 5  'Receive a Payment
                Me.Hide()
                WriteAlfAudit("frmExt", "lblOption click", "recieve Payments")
                Dim objfrmPayment As New frmPayment
                objfrmPayment.Show()
            Case 6  'Write a Check
                If currentLogin.HasAccessToWriteCheck = False Then

                    Dim intResponse As Short
                    intResponse = MsgBox("Sorry. You do not have access to this area. Please contact your Agency Administrator for help", MsgBoxStyle.Critical, "Access not granted")
                Else
                    Me.Hide()

                    ' The menu has already been hidden at this point. If bank account setup is
                    ' incomplete, the menu is shown again and the handler exits, so the user stays
                    ' on this menu and no check form opens.
                    If BankAccountSetupIsComplete() = False Then Me.Show() : Exit Sub

                    Dim frmwcheck As New frmWriteCheck
                    frmwcheck.Show()
                    frmwcheck.BringToFront()
                End If
                'agency
            Case 7  ' Manage Agency Info
                If currentLogin.HasAccessToSetupAgency = False Then
                    Dim intResponse As Short
                    intResponse = MsgBox("Sorry. You do not have access to this area. Please contact your Agency Administrator for help", MsgBoxStyle.Critical, "Access not granted")
                Else
                    Me.Hide()
                    frmAgency.Show()
                End If
            Case 8  'Email Center
                Me.Hide()
                WriteAlfAudit("frmExtMenu", "lblOption_8 click", "Send Emails initiated from frmExtMenu")
                frmEmail.Show()
            Case 9  'System Options
                Me.Hide()
                frmOptions.Show()
            Case 10   'Setup Data Transfer
                ' Points the shared datUpdate data control on frmMain at the DataTransfer source
                ' and calls Refresh2 before its RecordSet fields are read.
                With frmMain.datUpdate
                    .RecordSource = "DataTransfer"
                    .Refresh2()
                    ' The Handler label sits inside the If below. Any runtime error while reading
                    ' the fields therefore jumps straight to the same no-access prompt as a
                    ' disabled or expired profile.
                    On Error GoTo Handler
                    ' Access requires Enabled to be true and expiring to be no earlier than
                    ' today's date. For example, an expiring date of yesterday fails the second
                    ' test and leads to the prompt.
                    If .RecordSet("Enabled") = False Or .RecordSet("expiring") < LocalTime.Date Then
Handler:
                        If MsgBox("You do not have access to InsurancePro DataTrasfer Profile! " & vbCrLf & vbCrLf & "Would you like to visit InsurancePro's website for details about Data Transfer?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.Question, "IP Data Transfer") = MsgBoxResult.Yes Then

                            ' The site opens only if the user answers Yes, and the menu is not
                            ' hidden either way.
                            OpenWebPage("http://www.agency-software.example")
                        End If
                    Else
                        ' The transfer program is started as a separate, minimized process from
                        ' the application directory, and this menu is left visible.
                        Shell(My.Application.Info.DirectoryPath & "\IPData.exe ", AppWinStyle.MinimizedFocus)
                    End If
                End With
            ' Cases 4, 13 and 17 are all gated by HasAccessToReports. Cases 4 and 17 both open
            ' frmBusiness, while this case opens frmCustom.
            Case 13  'Customized Reports
                'bus reports
                If currentLogin.HasAccessToReports = False Then
                    Dim intResponse As Short
                    intResponse = MsgBox("Sorry. You do not have access to this area. Please contact your Agency Administrator for help", MsgBoxStyle.Critical, "Access not granted")
                Else
                    Me.Hide()
                    frmCustom.Show()
                End If
            ' Finding payments has no permission check, and each visit is recorded through
            ' WriteAlfAudit before the history form opens.
            Case 12 ' find payments
                Me.Hide()
                WriteAlfAudit("frmExtMenu", "Find Payments click", "view payment details")
                frmPayHistory.Show()
            ' Reconciliation has its own flag, HasAccessToReconcile, separate from the write-check
            ' and report flags.
            Case 14  'Reconcile Agent
                'accounting
                If currentLogin.HasAccessToReconcile = False Then
                    Dim intResponse As Short
                    intResponse = MsgBox("Sorry. You do not have access to this area. Please contact your Agency Administrator for help", MsgBoxStyle.Critical, "Access not granted")
                Else
                    Me.Hide()
                    frmReconcile.Show()
                End If
            ' Agents and insurance companies (case 16) share the HasAccessToSetupAgency gate with
            ' Manage Agency Info in case 7.
            Case 15  'Agents
                'agency
                If currentLogin.HasAccessToSetupAgency = False Then
                    Dim intResponse As Short
                    intResponse = MsgBox("Sorry. You do not have access to this area. Please contact your Agency Administrator for help", MsgBoxStyle.Critical, "Access not granted")
                Else
                    Me.Hide()
                    frmAgents.Show()
                End If
            Case 16 ' Insur Companies
                'agency
                If currentLogin.HasAccessToSetupAgency = False Then
                    Dim intResponse As Short
                    intResponse = MsgBox("Sorry. You do not have access to this area. Please contact your Agency Administrator for help", MsgBoxStyle.Critical, "Access not granted")
                Else
                    Me.Hide()
                    frmCompanies.Show()
                End If

            Case 17  ' Profit and Loss
                'bus reports
                If currentLogin.HasAccessToReports = False Then
                    Dim intResponse As Short
                    intResponse = MsgBox("Sorry. You do not have access to this area. Please contact your Agency Administrator for help", MsgBoxStyle.Critical, "Access not granted")
                Else
                    Me.Hide()
                    frmBusiness.Show()
                End If

            ' Cases 2, 18, 20 and 21 all test HasAccessToDailyReports and open the same
            ' frmDailyReport instance, so the chosen label does not change the destination form.
            Case 18  'expiring Report
                'bus reports
                If currentLogin.HasAccessToDailyReports = False Then

                    Dim intResponse As Short
                    intResponse = MsgBox("Sorry. You do not have access to this area. Please contact your Agency Administrator for help", MsgBoxStyle.Critical, "Access not granted")
                Else
                    Me.Hide()
                    frmDailyReport.Show()
                End If

            ' Batch checks use the same HasAccessToWriteCheck gate as case 6, then open
            ' frmWriteMCheck directly.
            Case 19  'Batch Checks
                'accounting
                If currentLogin.HasAccessToWriteCheck = False Then
                    Dim intResponse As Short
                    intResponse = MsgBox("Sorry. You do not have access to this area. Please contact your Agency Administrator for help", MsgBoxStyle.Critical, "Access not granted")
                Else
                    Me.Hide()
                    frmWriteMCheck.Show()
                End If

            Case 20  'Checks Written
                If currentLogin.HasAccessToDailyReports = False Then
                    Dim intResponse As Short
                    intResponse = MsgBox("Sorry. You do not have access to this area. Please contact your Agency Administrator for help", MsgBoxStyle.Critical, "Access not granted")
                Else
                    Me.Hide()
                    frmDailyReport.Show()
                End If
            Case 21 ' Payments Recvd
                'bus reports
                If currentLogin.HasAccessToDailyReports = False Then

                    Dim intResponse As Short
                    intResponse = MsgBox("Sorry. You do not have access to this area. Please contact your Agency Administrator for help", MsgBoxStyle.Critical, "Access not granted")
                Else
                    Me.Hide()
                    frmDailyReport.Show()
                End If
            ' Notes duplicates case 3 and opens frmTaskList without a permission check.
            Case 22 ' Notes
                Me.Hide()
                frmTaskList.Show()
            Case 23  'Mail Center
                Me.Hide()
                frmMailCenter.Show()
            Case 24 ' Contact manag
                Me.Hide()
                frmContact.Show()
            Case 25 ' help file
                ' Opens the help page in a browser and leaves this menu visible.
                OpenWebPage("http://www.help-desk.example/support/IP6FAQ/afmmain.aspx?topicid=&faqid=&question=")
            Case 26
                Me.Hide()
                frmCoLog.Show()


        End Select

    End Sub

    Private Sub lblOption_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles lblOption.MouseMove
        ' Works in two passes. First every label except the hovered one is reset to plain style,
        ' then the hovered label is drawn bold with a 3D border and swapped colors. Because the
        ' loop skips the hovered label, its style is set only once below.
        Dim Index As Short = lblOption.GetIndex(eventSender)

        Dim lngCounter As Integer
        For lngCounter = 0 To lblOption.Count - 1
            If Not lngCounter = Index Then
                lblOption(lngCounter).Font = FontChangeBold(lblOption(lngCounter).Font, False)
                ' The value 0 is the None member of the BorderStyle enumeration, the same as the
                ' enum name used in the form-level handler.
                lblOption(lngCounter).BorderStyle = 0
                lblOption(lngCounter).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000007)
                lblOption(lngCounter).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
            End If
        Next

        lblOption(Index).Font = FontChangeBold(lblOption(Index).Font, True)
        lblOption(Index).BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblOption(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        lblOption(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA56E3A)
    End Sub


    Private Sub Frame_MouseMove(sender As Object, e As MouseEventArgs) Handles Frame.MouseMove
        ' Frame covers part of the form, so its MouseMove is forwarded to the form handler.
        ' Otherwise, moving from a label onto the Frame would leave that label highlighted.
        frmExtMenu_MouseMove(sender, e)
    End Sub

    Private Sub _lblOption_26_Click(sender As Object, e As EventArgs) Handles _lblOption_26.Click
        ' Label 26 also has this named handler, which opens frmCoLog the same way Case 26 does.
        Me.Hide()
        frmCoLog.Show()
    End Sub
End Class
