Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

Namespace Global.iFormControls

    ''' <summary>
    ''' The corners of a control that are rounded.
    ''' </summary>
    <Flags()>
    Public Enum Corner
        None = 0
        TopLeft = 1
        TopRight = 2
        BottomLeft = 4
        BottomRight = 8
        All = 15
    End Enum

    ''' <summary>
    ''' Where a panel draws its image.
    ''' </summary>
    Public Enum ImagePosition
        Left = 0
        Top = 1
        Right = 2
        Bottom = 3
        Center = 4
    End Enum

    ''' <summary>
    ''' Which side of the caption text the image is drawn on.
    ''' </summary>
    Public Enum CaptionImagePosition
        Left = 0
        Right = 1
    End Enum

    ''' <summary>
    ''' One color of a control's background, with its opacity (Alpha 0 to 255). Parent is the
    ''' control whose Colors hold it; a change repaints it.
    ''' </summary>
    <ToolboxItem(False)>
    Public Class iFormAlphaColor
        Inherits Component

        Private _Alpha As Integer = 255
        Private _Color As Color = Color.White

        Public Property Alpha As Integer
            Get
                Return _Alpha
            End Get
            Set(ByVal value As Integer)
                _Alpha = Math.Max(0, Math.Min(255, value))
                If Parent IsNot Nothing Then Parent.Invalidate()
            End Set
        End Property

        Public Property Color As Color
            Get
                Return _Color
            End Get
            Set(ByVal value As Color)
                _Color = value
                If Parent IsNot Nothing Then Parent.Invalidate()
            End Set
        End Property

        Public Property Parent As Control

        ''' <summary>
        ''' Color with Alpha as its opacity.
        ''' </summary>
        Public ReadOnly Property AlphaColor As Color
            Get
                Return Color.FromArgb(_Alpha, _Color)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The drawing the iForm controls share: a rounded outline, a gradient or solid fill of their
    ''' colors, a glass sheen, a border and a faded or gray image.
    ''' </summary>
    Friend NotInheritable Class iFormPainter

        ''' <summary>
        ''' The outline of rect with the given corners rounded by radius.
        ''' </summary>
        Public Shared Function RoundedPath(ByVal rect As Rectangle, ByVal radius As Integer, ByVal corners As Corner) As GraphicsPath
            Dim path As New GraphicsPath
            Dim d As Integer = Math.Max(0, Math.Min(radius * 2, Math.Min(rect.Width, rect.Height)))
            If d = 0 OrElse corners = Corner.None Then
                path.AddRectangle(rect)
                Return path
            End If
            If (corners And Corner.TopLeft) <> 0 Then
                path.AddArc(rect.Left, rect.Top, d, d, 180, 90)
            Else
                path.AddLine(rect.Left, rect.Top, rect.Left, rect.Top)
            End If
            If (corners And Corner.TopRight) <> 0 Then
                path.AddArc(rect.Right - d, rect.Top, d, d, 270, 90)
            Else
                path.AddLine(rect.Right, rect.Top, rect.Right, rect.Top)
            End If
            If (corners And Corner.BottomRight) <> 0 Then
                path.AddArc(rect.Right - d, rect.Bottom - d, d, d, 0, 90)
            Else
                path.AddLine(rect.Right, rect.Bottom, rect.Right, rect.Bottom)
            End If
            If (corners And Corner.BottomLeft) <> 0 Then
                path.AddArc(rect.Left, rect.Bottom - d, d, d, 90, 90)
            Else
                path.AddLine(rect.Left, rect.Bottom, rect.Left, rect.Bottom)
            End If
            path.CloseFigure()
            Return path
        End Function

        ''' <summary>
        ''' Fills path with the colors: a linear gradient through them in order when gradient is
        ''' on and there are two or more, else the first color, else backColor. GradientSize
        ''' (when not empty) is the gradient's tile, repeated by wrapMode; offset (0 to 1) is how
        ''' far across the tile the last color is reached.
        ''' </summary>
        Public Shared Sub FillBackground(ByVal g As Graphics, ByVal path As GraphicsPath, ByVal bounds As Rectangle, ByVal colors As IList(Of iFormAlphaColor), ByVal backColor As Color,
                                  ByVal gradient As Boolean, ByVal mode As LinearGradientMode, ByVal offset As Single, ByVal gradientSize As Size, ByVal wrapMode As WrapMode)
            If bounds.Width <= 0 OrElse bounds.Height <= 0 Then Exit Sub
            If gradient AndAlso colors.Count > 1 Then
                Dim tile As New Rectangle(bounds.Location, If(gradientSize.Width > 0 AndAlso gradientSize.Height > 0, gradientSize, bounds.Size))
                Using brush As New LinearGradientBrush(tile, colors(0).AlphaColor, colors(colors.Count - 1).AlphaColor, mode)
                    Dim blend As New ColorBlend(colors.Count)
                    Dim reach As Single = If(offset > 0 AndAlso offset < 1, offset, 1.0F)
                    For i As Integer = 0 To colors.Count - 1
                        blend.Colors(i) = colors(i).AlphaColor
                        blend.Positions(i) = If(i = colors.Count - 1, 1.0F, reach * i / (colors.Count - 1))
                    Next
                    brush.InterpolationColors = blend
                    If wrapMode <> WrapMode.Clamp Then brush.WrapMode = wrapMode
                    g.FillPath(brush, path)
                End Using
            Else
                Dim fill As Color = If(colors.Count > 0, colors(0).AlphaColor, backColor)
                If fill.A = 0 Then Exit Sub
                Using brush As New SolidBrush(fill)
                    g.FillPath(brush, path)
                End Using
            End If
        End Sub

        ''' <summary>
        ''' Draws image into dest with alpha (0 to 100 percent) as its opacity, in gray when
        ''' grayscale is on.
        ''' </summary>
        Public Shared Sub DrawImage(ByVal g As Graphics, ByVal image As Image, ByVal dest As Rectangle, ByVal alpha As Integer, ByVal grayscale As Boolean)
            If image Is Nothing OrElse dest.Width <= 0 OrElse dest.Height <= 0 Then Exit Sub
            Dim opacity As Single = Math.Max(0, Math.Min(100, alpha)) / 100.0F
            Dim matrix As ColorMatrix
            If grayscale Then
                matrix = New ColorMatrix(New Single()() {
                    New Single() {0.299F, 0.299F, 0.299F, 0, 0},
                    New Single() {0.587F, 0.587F, 0.587F, 0, 0},
                    New Single() {0.114F, 0.114F, 0.114F, 0, 0},
                    New Single() {0, 0, 0, opacity, 0},
                    New Single() {0, 0, 0, 0, 1}})
            Else
                matrix = New ColorMatrix() With {.Matrix33 = opacity}
            End If
            Using attributes As New ImageAttributes
                attributes.SetColorMatrix(matrix)
                g.DrawImage(image, dest, 0, 0, image.Width, image.Height, GraphicsUnit.Pixel, attributes)
            End Using
        End Sub

        Public Shared Sub DrawBorder(ByVal g As Graphics, ByVal path As GraphicsPath, ByVal color As Color)
            Using pen As New Pen(color)
                g.DrawPath(pen, path)
            End Using
        End Sub
    End Class

End Namespace
