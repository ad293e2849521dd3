Imports AcordViewerControl

Public Class AcordFormTests

    Private Shared Function CopyOfSample(folder As String) As String
        Dim file As String = Path.Combine(folder, "Sample.xfdl")
        IO.File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "Sample.xfdl"), file)
        Return file
    End Function

    <Fact>
    Public Sub AFormIsLoadedAValueSetSavedAndLoadedAgain()
        Dim folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        Using avc As New AVC()
            avc.LoadForm(CopyOfSample(folder))
            Assert.Equal("Test Form", avc.Form.Title)
            Assert.Equal("John Smith", avc.Pages("PAGE1").Fields("NAME").Value)

            avc.SetFriendlyFieldValue("NAME", "Jane & Co")
            avc.SaveForm(Path.Combine(folder, "Saved.xfdl"))
        End Using

        Using reloaded As New AVC()
            reloaded.LoadForm(Path.Combine(folder, "Saved.xfdl"))
            Assert.Equal("Jane & Co", reloaded.GetFriendlyFieldValue("NAME"))
            Assert.Equal("Jane & Co", reloaded.Pages("PAGE1").Fields("NAME").Value)
        End Using
    End Sub

    <Fact>
    Public Sub APdfIsMadeOfTheLoadedForm()
        Dim folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        Using avc As New AVC()
            avc.LoadForm(CopyOfSample(folder))
            avc.CreatePdf("no viewer")
        End Using

        Dim pdf As String = Path.Combine(folder, "Sample.pdf")
        Assert.True(File.Exists(pdf))
        Using doc = PdfSharp.Pdf.IO.PdfReader.Open(pdf, PdfSharp.Pdf.IO.PdfDocumentOpenMode.Import)
            Assert.Equal(1, doc.PageCount)
            Dim content As String = Text.Encoding.ASCII.GetString(doc.Pages(0).Contents.Elements.GetDictionary(0).Stream.UnfilteredValue)
            Assert.Contains("(Insured) Tj", content)
            Assert.Contains("(name) Tj", content)
            Assert.Contains("(John Smith) Tj", content)
        End Using
    End Sub

    <Fact>
    Public Sub OnlyXfdlFilesAreLoaded()
        Using avc As New AVC()
            Assert.Throws(Of ArgumentException)(Sub() avc.LoadForm("/tmp/form.pdf"))
        End Using
    End Sub

End Class
