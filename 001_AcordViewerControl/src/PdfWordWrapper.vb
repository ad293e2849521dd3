Imports PdfSharp.Drawing

''' <summary>
''' Wraps text to a width on a PDF page. Add the text, call Process to break it into lines, then
''' Draw it from a top-left point with the chosen alignment. Each line steps down by the font's
''' line height, or by its em size when Add was given lineSpacing False.
''' </summary>
Public Class PdfWordWrapper

    Public Enum Alignment
        Left
        Center
        Right
        Justify
    End Enum

    Private Class Block
        Public Text As String
        Public Font As XFont
        Public Brush As XBrush
        Public LineSpacing As Boolean
        Public Lines As New List(Of String())
    End Class

    Private ReadOnly m_Graphics As XGraphics
    Private ReadOnly m_Width As Double
    Private ReadOnly m_Blocks As New List(Of Block)

    Public Sub New(ByVal gfx As XGraphics, ByVal width As Double)
        m_Graphics = gfx
        m_Width = width
    End Sub

    ''' <summary>
    ''' Each call adds a paragraph; paragraphs start on a new line.
    ''' </summary>
    Public Sub Add(ByVal text As String, ByVal font As XFont, ByVal brush As XBrush, ByVal lineSpacing As Boolean)
        m_Blocks.Add(New Block With {.Text = text, .Font = font, .Brush = brush, .LineSpacing = lineSpacing})
    End Sub

    Public Sub Process()
        For Each b As Block In m_Blocks
            b.Lines = WordWrapping.BreakLines(b.Text, m_Width, Function(s) m_Graphics.MeasureString(s, b.Font).Width)
        Next
    End Sub

    Public Sub Draw(ByVal gfx As XGraphics, ByVal x As XUnit, ByVal y As XUnit, ByVal align As Alignment)
        Dim top As Double = y.Point
        Dim format As New XStringFormat()
        For Each b As Block In m_Blocks
            Dim measure As Func(Of String, Double) = Function(s) gfx.MeasureString(s, b.Font).Width
            For i As Integer = 0 To b.Lines.Count - 1
                For Each piece In WordWrapping.PlaceLine(b.Lines(i), x.Point, m_Width, CInt(align), i = b.Lines.Count - 1, measure)
                    gfx.DrawString(piece.Value, b.Font, b.Brush, piece.Key, top, format)
                Next
                top += If(b.LineSpacing, b.Font.GetHeight(), b.Font.Size)
            Next
        Next
    End Sub

End Class
