Imports System.Drawing

''' <summary>
''' Wraps text to a width on a GDI+ surface such as a printer page; the same rules as
''' PdfWordWrapper. Add the text, call Process, then Draw from a top-left point.
''' </summary>
Public Class WordWrapper

    Public Enum Alignment
        Left
        Center
        Right
        Justify
    End Enum

    Private Class Block
        Public Text As String
        Public Font As Font
        Public Brush As Brush
        Public LineSpacing As Boolean
        Public Lines As New List(Of String())
    End Class

    Private ReadOnly m_Graphics As Graphics
    Private ReadOnly m_Width As Double
    Private ReadOnly m_Blocks As New List(Of Block)

    Public Sub New(ByVal g As Graphics, ByVal width As Double)
        m_Graphics = g
        m_Width = width
    End Sub

    Public Sub Add(ByVal text As String, ByVal font As Font, ByVal brush As Brush, ByVal lineSpacing As Boolean)
        m_Blocks.Add(New Block With {.Text = text, .Font = font, .Brush = brush, .LineSpacing = lineSpacing})
    End Sub

    Public Sub Process()
        For Each b As Block In m_Blocks
            b.Lines = WordWrapping.BreakLines(b.Text, m_Width, Function(s) m_Graphics.MeasureString(s, b.Font).Width)
        Next
    End Sub

    Public Sub Draw(ByVal g As Graphics, ByVal x As PdfSharp.Drawing.XUnit, ByVal y As PdfSharp.Drawing.XUnit, ByVal align As Alignment)
        Dim top As Double = y.Point
        For Each b As Block In m_Blocks
            Dim measure As Func(Of String, Double) = Function(s) g.MeasureString(s, b.Font).Width
            For i As Integer = 0 To b.Lines.Count - 1
                For Each piece In WordWrapping.PlaceLine(b.Lines(i), x.Point, m_Width, CInt(align), i = b.Lines.Count - 1, measure)
                    g.DrawString(piece.Value, b.Font, b.Brush, CSng(piece.Key), CSng(top))
                Next
                top += If(b.LineSpacing, b.Font.GetHeight(g), b.Font.Size)
            Next
        Next
    End Sub

End Class
