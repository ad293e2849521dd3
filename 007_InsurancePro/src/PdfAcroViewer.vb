''' <summary>
''' The PDF viewer control that GetAdobeReader creates to find out whether a PDF reader is there.
''' The program shows PDFs through the system's own viewer (OpenLocalFile), so the control is a
''' plain one that is always available.
''' </summary>
Public Class PdfAcroViewer
    Inherits System.Windows.Forms.Control
End Class
