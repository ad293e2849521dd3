Partial Public Class PdfViewer

    ''' <summary>
    ''' PDFsharp 6 needs a font resolver before the first XFont where there is no Windows font folder.
    ''' </summary>
    Shared Sub New()
        PdfFontResolver.Register()
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
