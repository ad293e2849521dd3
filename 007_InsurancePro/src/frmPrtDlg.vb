''' <summary>
''' Chooses a printer for a print job and reports the outcome through shared state: the global
''' PrintCancelled flag and the global Printer object. On Load the form hides itself and either
''' reuses the current Printer without asking (auto mode with a Printer set and nothing cancelled)
''' or shows a standard PrintDialog. It then finds the chosen printer by device name in the
''' VB6-compatibility Printers collection and checks it with PrinterIsConnected. Load closes the
''' form when it finishes, so callers read PrintCancelled and Printer afterwards, and closing always
''' re-enables frmMain.
''' </summary>
Friend Class frmPrtDlg
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only read in auto mode, where it is narrowed to Short for the dialog's copy count, so values
    ''' outside the Short range overflow there.
    ''' </summary>
    Protected _Copies As Integer = 1

    Public Property Copies() As Integer
        Get
            Return _Copies
        End Get
        Set(ByVal value As Integer)

            _Copies = value
        End Set
    End Property

	Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        '
        'This method cancels the entire print job
        '
        PrintCancelled = True
        Me.Close()

    End Sub

    ''' <summary>
    ''' Picks the first printer whose DeviceName equals the combo box text. If none matches, Printer
    ''' keeps its previous value, but PrintCancelled is still cleared.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
        Me.Hide()
        Dim printr As Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6.Printer
        Dim prs As New Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6.PrinterCollection

        For Each printr In prs
            If printr.DeviceName = cbxPrinters.Text Then
                Printer = printr
                ' CShort throws on non-numeric or out-of-range text. txtCopies_Validating keeps
                ' the box numeric and nonzero.
                Printer.Copies = CShort(txtCopies.Text)
                Exit For
            End If
        Next

        'set global busy flag to false and unload dialog
        PrintCancelled = False
        Close()

    End Sub

    Private Sub frmPrtDlg_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        cmdOK.Focus()
    End Sub

    Private Sub frmPrtDlg_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        'don't want form to flash on
        Me.Hide()

        ' Lets pending window messages, including the hide, be processed before a modal dialog may
        ' open.
        Application.DoEvents()
        Dim result As System.Windows.Forms.DialogResult

        Dim dlg As New System.Windows.Forms.PrintDialog
        ' The copy count is preset only in auto mode. Otherwise the user sets it in the dialog.
        If printingAutoID Then
            dlg.PrinterSettings.Copies = CType(Me.Copies, Short)
        End If

        ' The auto path forces an OK result and copies the current device name into the dialog
        ' settings, so the lookup below finds the same printer again.
        If printingAutoID AndAlso Not PrintCancelled AndAlso Not Printer Is Nothing Then
            result = DialogResult.OK
            dlg.PrinterSettings.PrinterName = Printer.DeviceName
        Else
            result = dlg.ShowDialog
        End If

        ' Only Cancel counts as cancellation. Any other dialog result goes on to the printer
        ' lookup.
        If result = Windows.Forms.DialogResult.Cancel Then
            'set global busy flag to true
            PrintCancelled = True
        Else
            'set global busy flag to false
            PrintCancelled = False

            Dim prs As Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6.PrinterCollection = Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6.Printers
            If prs.Count > 0 Then
                Logging.Log("Enumerating printer collection..")
                Dim isConnected As Boolean = False
                ' The first entry whose name matches ends the scan whether or not it is connected.
                ' An exception on one entry is logged and the scan moves on to the next.
                For myPrinter As Integer = 0 To prs.Count - 1
                    Try
                        If Not prs.Item(myPrinter) Is Nothing Then
                            If prs.Item(myPrinter).DeviceName = dlg.PrinterSettings.PrinterName Then
                                If PrinterIsConnected(prs.Item(myPrinter).DeviceName) Then
                                    isConnected = True
                                    Printer = prs.Item(myPrinter)
                                    ' The copy count comes from the dialog settings, which hold
                                    ' the user's choice or the preset from Copies.
                                    Printer.Copies = dlg.PrinterSettings.Copies
                                End If
                                Exit For
                            End If
                        End If
                    Catch ex As Exception
                        Logging.Log(ex.ToString())
                    End Try
                Next

                ' isConnected stays False when no name matched or when the match was not
                ' connected. Both cases cancel the job and show the same message.
                If Not isConnected Then
                    PrintCancelled = True
                    ShowGenericPrinterError()
                End If

            Else
                Dim msgP As String = "No printers installed or a printer could not be found."
                MessageBox.Show(msgP, "Device Not Found", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                'set global busy flag and unload dialog
                PrintCancelled = True

            End If
        End If

        ' Closing inside Load ends the form before it is ever shown.
        Me.Close()

    End Sub

    Private Sub ShowGenericPrinterError()

        Dim errorPrn As String

        errorPrn = "" & _
            "There is a problem that is preventing InsurancePro from printing this form.	" & vbCrLf & vbCrLf & _
            "Here is a list of some common causes and solutions for this problem:" & vbCrLf & vbCrLf & _
            "  • Your printer may have documents stuck in the printing queue." & vbCrLf & _
            "      Cancel or remove any documents from the printing queue." & vbCrLf & vbCrLf & _
            "  • Your printer may be powered off or, if networked, may not be online." & vbCrLf & vbCrLf & _
            "      Physically switch the printer on. If the printer is networked, verify that" & vbCrLf & _
            "      the printer is connected to the network and that you have sufficient" & vbCrLf & _
            "      rights to access the printer." & vbCrLf & vbCrLf & _
            "  • Your printer may have a paper jam or may be out of paper." & vbCrLf & vbCrLf & _
            "      Physically check the printer's paper path and paper supply tray." & vbCrLf & vbCrLf & _
            "  • You may have two printers installed using the same printer name." & vbCrLf & vbCrLf & _
            "      Open the Control Panel, double-click the Printers icon, and verify" & vbCrLf & _
            "      that all of your installed printers have unique names. You may be" & vbCrLf & _
            "      required to uninstall/delete a printer with a duplicate name and" & vbCrLf & _
            "      then reinstall it using a new name." & vbCrLf & vbCrLf & _
            "  • You may not have a printer installed in the Windows Control Panel." & vbCrLf & vbCrLf & _
            "      Open the Control Panel, double-click the Printers icon, and choose" & vbCrLf & _
            "      ""Add Printer"" to install a printer." & vbCrLf & vbCrLf & _
            "  • You've tried to print a form to a printer that can only accept text." & vbCrLf & vbCrLf & _
            "      Switch to an installed printer that can print both graphics and text."

        MessageBox.Show(errorPrn, "Printer Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

    End Sub

    Private Sub frmPrtDlg_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Runs on every close path, whether Cancel, OK, or the end of Load.
        My.Forms.frmMain.Enabled = True

    End Sub

    Private Sub txtCopies_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCopies.Enter

        txtCopies.SelectionStart = 0

        ' Selects the whole entry so that typing replaces it.
        txtCopies.SelectionLength = Len(txtCopies.Text)

    End Sub

	''' <summary>
	''' Rejects text that is non-numeric, blank, or has a Val of zero, for example "abc", " " or
	''' "0". Text such as "-2" passes. A rejected entry is reset to "1", selected, and focus is kept
	''' by cancelling the event.
	''' </summary>
	Private Sub txtCopies_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles txtCopies.Validating
		' A local copy of Cancel is written back to eventArgs at the end.
		Dim Cancel As Boolean = eventArgs.Cancel
        'validate that only numerics are entered

        If Not IsNumeric(txtCopies.Text) Or Trim(txtCopies.Text) = "" Or Val(txtCopies.Text) = 0 Then
            MsgBox("Please enter a valid number.", MsgBoxStyle.Critical, "Invalid Entry")
            txtCopies.Text = "1"
			txtCopies.SelectionStart = 0
			txtCopies.SelectionLength = Len(txtCopies.Text)
			Cancel = True
			txtCopies.Focus()
		End If
		eventArgs.Cancel = Cancel
	End Sub

    Private Sub frmPrtDlg_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' F1 opens help for the context given by this form's Name, and the key is marked handled.
        If e.KeyCode = Keys.F1 Then

            e.Handled = True
            OpenHelpByScreenContext(Me.Name)

        End If

    End Sub

End Class
