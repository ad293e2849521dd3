Imports Scanning

''' <summary>
''' Scans through Utility.BeginScan with the scanner stand-ins, which deliver the images of the
''' folder named by SCANNER_IMAGE_FOLDER; a timer answers the scan settings dialog.
''' </summary>
Public Class ScanTests

    Private Shared Function FolderWithPages(count As Integer) As String
        Dim folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        For i As Integer = 1 To count
            Using page As New Bitmap(85, 110)
                Using g As Graphics = Graphics.FromImage(page)
                    g.Clear(Color.White)
                    g.FillRectangle(Brushes.Black, 10, 10 * i, 60, 8)
                End Using
                page.Save(Path.Combine(folder, "page" & i & ".png"), Imaging.ImageFormat.Png)
            End Using
        Next
        Environment.SetEnvironmentVariable("SCANNER_IMAGE_FOLDER", folder)
        Return folder
    End Function

    ''' <summary>Runs BeginScan; when the settings dialog shows, choose sets it up and OK is pressed.</summary>
    Private Shared Function ScanWithDialog(pdfFile As String, choose As Action(Of Form)) As Boolean
        Using answer As New Timer With {.Interval = 200}
            AddHandler answer.Tick, Sub()
                                        Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Name = "frmScanSetup" AndAlso f.Visible)
                                        If dialog Is Nothing Then Return
                                        answer.Stop()
                                        choose(dialog)
                                        dialog.AcceptButton.PerformClick()
                                    End Sub
            answer.Start()
            Return Utility.BeginScan(pdfFile, "Scanning tests")
        End Using
    End Function

    Private Shared Function PageCount(pdfFile As String) As Integer
        Using doc = PdfSharp.Pdf.IO.PdfReader.Open(pdfFile, PdfSharp.Pdf.IO.PdfDocumentOpenMode.Import)
            Return doc.PageCount
        End Using
    End Function

    <Fact>
    Public Sub TheMakersDriverScansEveryPageIntoOnePdf()
        Dim folder As String = FolderWithPages(2)
        Dim pdf As String = Path.Combine(folder, "scan.pdf")
        Assert.True(ScanWithDialog(pdf, Sub(dialog) Return))
        Assert.Equal(2, PageCount(pdf))
    End Sub

    <Fact>
    Public Sub TheTwainFeederScansEveryPageIntoOnePdf()
        Dim folder As String = FolderWithPages(3)
        Dim pdf As String = Path.Combine(folder, "feeder.pdf")
        Assert.True(ScanWithDialog(pdf, Sub(dialog) CType(dialog.Controls.Find("rbUseIPDriver", True)(0), RadioButton).Checked = True))
        Assert.Equal(3, PageCount(pdf))
    End Sub

    <Fact>
    Public Sub TheWiaFeederScansEveryPageIntoOnePdf()
        Dim folder As String = FolderWithPages(2)
        Dim pdf As String = Path.Combine(folder, "wia.pdf")
        Assert.True(ScanWithDialog(pdf, Sub(dialog)
                                            CType(dialog.Controls.Find("rbUseIPDriver", True)(0), RadioButton).Checked = True
                                            CType(dialog.Controls.Find("rbUsingWIA", True)(0), RadioButton).Checked = True
                                        End Sub))
        Assert.Equal(2, PageCount(pdf))
    End Sub

End Class
