' Stand-in for PdfSharp.Pdf.Printing.PdfFilePrinter (PDFsharp 1.x; gone from PDFsharp 6): hands a PDF file to a reader program to print, or to the system's lp command where no reader is named.
Namespace PdfSharp.Pdf.Printing

    Public Class PdfFilePrinter

        ''' <summary>The reader program that prints (for Adobe Reader: AcroRd32.exe /t file printer).</summary>
        Public Shared Property AdobeReaderPath As String

        Private ReadOnly m_FileName As String
        Private ReadOnly m_PrinterName As String

        Public Sub New(ByVal pdfFileName As String, ByVal printerName As String)
            m_FileName = pdfFileName
            m_PrinterName = printerName
        End Sub

        ''' <summary>
        ''' Starts the printing program and waits for it. Throws if the file is missing or the program cannot be started.
        ''' </summary>
        Public Sub Print()
            If Not File.Exists(m_FileName) Then Throw New FileNotFoundException("PDF file not found.", m_FileName)
            Dim psi As Diagnostics.ProcessStartInfo
            If Not String.IsNullOrEmpty(AdobeReaderPath) AndAlso File.Exists(AdobeReaderPath) Then
                psi = New Diagnostics.ProcessStartInfo(AdobeReaderPath, String.Format("/t ""{0}"" ""{1}""", m_FileName, m_PrinterName))
            Else
                Dim printer As String = If(String.IsNullOrEmpty(m_PrinterName), String.Empty, String.Format("-d ""{0}"" ", m_PrinterName))
                psi = New Diagnostics.ProcessStartInfo("lp", String.Format("{0}""{1}""", printer, m_FileName))
            End If
            psi.UseShellExecute = False
            Using p As Diagnostics.Process = Diagnostics.Process.Start(psi)
                p.WaitForExit()
            End Using
        End Sub

    End Class

End Namespace
