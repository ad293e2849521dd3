Imports PdfSharp.Drawing

''' <summary>
''' PDFsharp 6 (the version the parts build with) takes pictures only from files and streams, so
''' a picture on a form page goes into the PDF through a PNG stream.
''' </summary>
Public Module PdfSharpJoin

    Public Function XImageFromGdiPlusImage(ByVal img As System.Drawing.Image) As XImage
        Dim png As New IO.MemoryStream()
        img.Save(png, System.Drawing.Imaging.ImageFormat.Png)
        png.Position = 0
        Return XImage.FromStream(png)
    End Function

End Module
