' Prints a bank deposit slip for the BankDepositItem passed to the second constructor. Two labels
' lead to PrintDepositSlip, which shows a print dialog and waits for frmMain to be enabled again.
' It then writes the deposit's date, cash, check and total amounts at fixed twip positions on a
' letter-size page. FormClosing guards every close: it refuses while WritingPaymentCheck is set,
' and otherwise asks for confirmation before showing another form.
Imports Telerik.WinControls.UI
Imports System.Drawing.Printing.PrinterSettings
Imports System.Drawing.Printing
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.StartPanel
Imports System.Security.Cryptography
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports InsurancePro.Cloudstorage
Imports PRISATRO.IP.Service.BL.Common
Imports PRISATRO.IP.Service.Common


Friend Class frmWriteDepositSlip
  Inherits System.Windows.Forms.Form
    Public loading As Boolean = True
    Dim editMode As Boolean
    Dim edited As Boolean
    Dim fail As Boolean
    Dim myPayName As String
    ''' <summary>
    ''' When True, FormClosing returns at once, so the form closes with no prompt and opens no other
    ''' form.
    ''' </summary>
    Dim CloseForm As Boolean = False
    Public _NewCheck As Boolean = False
    Private _BankAccounts As BankAccounts = Nothing

    Private _FileHash As String = String.Empty


    Dim TagsandValues As Dictionary(Of String, String) = New Dictionary(Of String, String)

    Dim WithEvents Backgroundworker1 As BackgroundWorker = New BackgroundWorker
    Dim tasks As ObservableCollection(Of Task(Of CloudStorage.CSFile)) = New ObservableCollection(Of Task(Of CloudStorage.CSFile))
    ''' <summary>
    ''' Holds the deposit whose figures are printed. Only the second constructor sets it, so after
    ''' the parameterless constructor PrintDepositSlip stops at the "No deposits" message.
    ''' </summary>
    Private bankDeposit As BankDepositItem = Nothing

    Private _WritingPaymentCheck As Boolean
    Public Property WritingPaymentCheck() As Boolean
        Get
            Return _WritingPaymentCheck
        End Get
        Set(ByVal value As Boolean)
            _WritingPaymentCheck = value
        End Set
    End Property
    Private _Client As PolicyHolder = Nothing
    ''' <summary>
    ''' Get/Set specified client object to Check information for.
    ''' </summary>
    Public Property Client() As PolicyHolder
        Get
            Return _Client
        End Get
        Set(ByVal value As PolicyHolder)
            _Client = value
        End Set
    End Property
    Private _Check As InsurancePro.Check = Nothing
    ''' <summary>
    ''' Get/Set specified Check Object
    ''' </summary>
    Public Property Check() As InsurancePro.Check
        Get
            Return _Check
        End Get
        Set(ByVal value As InsurancePro.Check)
            _Check = value
        End Set
    End Property
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    Public Sub New(ByVal enteredBankDeposit As BankDepositItem)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        bankDeposit = enteredBankDeposit

    End Sub
    ''' <summary>
    ''' Setting eventArgs.Cancel keeps the form open. This handler runs for every close, including
    ''' lblCancel's call to Me.Close.
    ''' </summary>
    Private Sub frmWriteCheck_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If CloseForm Then Exit Sub

        ' While a payment check is being written, every close is refused with a message, whatever
        ' the user chooses.
        If WritingPaymentCheck Then
            MsgBox("Please click on Save and Exit", MsgBoxStyle.Information, "Denied")
            eventArgs.Cancel = True
        Else
            If MsgBox("Are you sure you want to cancel and return to Main Menu?", MsgBoxStyle.YesNo, "Confirm Cancel") = MsgBoxResult.Yes Then
                ' After confirmation, frmWriteMCheck opens when prnCheck is True. Otherwise
                ' frmMainMenu opens only when viewingCustomer is False, so with both flags set
                ' that way no other form is shown.
                If prnCheck = True Then
                    Dim f As New frmWriteMCheck
                    f.Show()
                Else
                    If viewingCustomer = False Then
                        frmMainMenu.Show()
                    End If
                End If
                WritingPaymentCheck = False
            Else
                eventArgs.Cancel = True
            End If

        End If
    End Sub
    Private Sub lblCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblCancel.Click
        Me.Close()
    End Sub
    Private Sub lblPrintCheck_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblPrintCheck.Click
        PrintDepositSlip()
    End Sub
    Private Sub lblPrn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblPrn.Click
        PrintDepositSlip()
    End Sub

    Public Sub PrintDepositSlip()
        Try
            ' An OK-only box can only return Ok, so a missing deposit always ends here. The
            ' Finally block still hides fraPrintCheck.
            If bankDeposit Is Nothing Then
                If MsgBox("No deposits found for selected item", MsgBoxStyle.OkOnly, "No deposits found for selected item") = MsgBoxResult.Ok Then

                    Exit Sub
                End If
            End If
            frmLoading.Show()
            frmPrtDlg.ShowDialog()
            ' Pumps window messages until frmMain is enabled again, so the UI keeps responding
            ' while the dialog's outcome settles. Only after that is PrintCancelled read.
            Do While frmMain.Enabled = False
                Application.DoEvents()
            Loop
            frmLoading.Close()

            If PrintCancelled Then
                Exit Sub
            End If

            Dim rwOffset As Short = 80 ' line that check begins
            Dim clOffset As Short
            ' The page size is in twips at 1440 per inch: 12240 x 15840 is 8.5 x 11 inches, a
            ' letter page.
            Printer.Width = 12240
            Printer.Height = 15840
            Dim rwStartPrint As Short

            rwStartPrint = 0 'using top margin as needed
            clOffset = 0 'using left margin as needed
            ' Takes the bottom of the printable area and moves 1728 twips (1.2 inches) up from it.
            rwOffset = (Printer.ScaleTop + (Printer.ScaleHeight)) - (1728) 'using bottom margin as needed
            Printer.FontSize = 10
            Printer.Font = FontChangeName(Printer.Font, "Times New Roman")
            Printer.FontBold = False

            Printer.CurrentY = rwStartPrint

            ' optFeed(0) selects landscape feed and any other choice selects portrait. This is set
            ' before the first Print call writes to the page.
            If optFeed(0).Checked = True Then
                Printer.Orientation = 2 ''--will print the check in landscape orientation
            Else
                Printer.Orientation = 1 ''--will print the check in portrait orientation
            End If

            Printer.Print(String.Empty)

            '------------------ Printing DEPOSIT SLIP ----------------
            Printer.CurrentX = 1080
            ' Positions are absolute twips from the top-left corner. For example, 1080 across and
            ' 1980 down is 0.75 inch by 1.375 inches, where the date prints as MM/dd/yyyy.
            Printer.CurrentY = 1980
            Printer.Print(bankDeposit.DateCreated.ToString("MM/dd/yyyy"))

            Printer.CurrentX = 4536
            Printer.CurrentY = 216
            ' The "C" format uses the current culture's currency symbol and two decimals, for
            ' example 125.5 becomes $125.50 under en-US.
            Printer.Print(bankDeposit.CashAmount.ToString("C"))
            Printer.CurrentX = 4536
            Printer.CurrentY = 576
            Printer.Print(bankDeposit.CheckAmount.ToString("C"))
            Printer.CurrentX = 9792
            Printer.CurrentY = 2160
            Printer.Print(bankDeposit.TotalAmount.ToString("C"))

            Printer.CurrentX = 9792
            Printer.CurrentY = 2592
            ' A fixed $0.00 is printed in the field 432 twips (0.3 inch) below the first total.
            Printer.Print("$0.00")

            Printer.CurrentX = 7848
            ' At 3628.8 twips, about 2.52 inches down, the item count and the total share one row.
            Printer.CurrentY = 3628.8
            Printer.Print(bankDeposit.totItems.ToString())

            Printer.CurrentX = 9792
            Printer.CurrentY = 3628.8
            Printer.Print(bankDeposit.TotalAmount.ToString("C"))

            Dim sigHeight As Double = PixelsToTwipsY(Me.picSign.Height)
            Dim sigWidth As Double = PixelsToTwipsX(Me.picSign.Width)

            'End Print Body
            Printer.NewPage()
            Printer.CurrentY = rwStartPrint
            Printer.DocumentName = "Deposit Ticket"

            ' EndDoc closes the document, titled "Deposit Ticket" just above, and sends it to the
            ' printer.
            Printer.EndDoc()


        Catch ex As Exception
            ' Any failure is logged with its stack trace, reported by email and shown to the user.
            ' The exception is not rethrown, so callers never see it.
            Logging.Log(ex.Message + vbCrLf + ex.StackTrace)
            SendErrorReportEmail("Error printing deposit slip from deposit slip Screen", "InsurancePro Runtime Error", ex, Nothing, Nothing)
            MessageBox.Show("Error Printing Deposit Slip: " + vbCrLf + ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            ' Runs on every exit path, including both early Exit Sub returns, so the print frame
            ' is always hidden afterwards.
            fraPrintCheck.Visible = False

        End Try

    End Sub
End Class
