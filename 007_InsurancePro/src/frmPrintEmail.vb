' Fills the labels from a Chilkat email, shows frmPrtDlg, and prints this form with that dialog's
' printer settings and then closes it, unless PrintCancelled is true at that point.
Option Strict Off
Option Explicit On
Imports Chilkat

Partial Friend Class frmPrintEmail
	Inherits System.Windows.Forms.Form
		
	Public Sub PrintEmail(ByVal email As Email)
		
		lblTodaysDateValue.Text = LocalTime.Date.ToShortDateString()
		' Passing True asks Chilkat for local time rather than UTC.
		Dim ec As Date = email.GetDt.GetAsDateTime(True)
		lblEmailDateValue.Text = ec.ToString("G")
		lblToValue.Text = EmailUtility.GetSemiColonDelimitedTo(email)
        lblFromValue.Text = email.FromAddress
        lblSubjectValue.Text = email.Subject
        lblBodyValue.Text = email.Body
        frmPrtDlg.Show()
        If PrintCancelled Then
            Return
        End If
        Me.Show()
        ' Reuses the printer the user picked in frmPrtDlg.
        PrintForm1.PrinterSettings = frmPrtDlg.PrintDialog1.PrinterSettings
        PrintForm1.DocumentName = String.Format("{0} - {1}", email.FromAddress, email.Subject)
        PrintForm1.Print()

        Me.Close()
	End Sub
End Class
