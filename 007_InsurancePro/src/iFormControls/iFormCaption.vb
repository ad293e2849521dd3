Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace Global.iFormControls

    ''' <summary>
    ''' A caption bar: the rounded gradient background of iFormPanel with a glass sheen, an image
    ''' at its left or right and CaptionText beside it, in TextColor1 (or a gradient to
    ''' TextColor2) with an optional shadow.
    ''' </summary>
    Public Class iFormCaption
        Inherits iFormSurface

        ''' <summary>
        ''' Lighten brightens the upper half, Darken darkens the lower half, Both does both, and
        ''' Capsule brightens a rounded band inset in the upper half.
        ''' </summary>
        Public Enum iFormGlassStyle
            Lighten = 0
            Darken = 1
            Both = 2
            Capsule = 3
        End Enum

        Private _CaptionText As String = String.Empty
        Private _GlassAlpha As Integer = 100
        Private _GlassEffect As Boolean
        Private _GlassStyle As iFormGlassStyle = iFormGlassStyle.Lighten
        Private _ImagePosition As CaptionImagePosition = CaptionImagePosition.Left
        Private _TextColor1 As Color = Color.White
        Private _TextColor2 As Color = Color.Silver
        Private _TextGradient As Boolean
        Private _TextShadow As Boolean

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property CaptionText As String
            Get
                Return _CaptionText
            End Get
            Set(ByVal value As String)
                _CaptionText = If(value, String.Empty) : Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' The sheen's opacity (0 to 255).
        ''' </summary>
        Public Property GlassAlpha As Integer
            Get
                Return _GlassAlpha
            End Get
            Set(ByVal value As Integer)
                _GlassAlpha = Math.Max(0, Math.Min(255, value)) : Invalidate()
            End Set
        End Property

        Public Property GlassEffect As Boolean
            Get
                Return _GlassEffect
            End Get
            Set(ByVal value As Boolean)
                _GlassEffect = value : Invalidate()
            End Set
        End Property

        Public Property GlassStyle As iFormGlassStyle
            Get
                Return _GlassStyle
            End Get
            Set(ByVal value As iFormGlassStyle)
                _GlassStyle = value : Invalidate()
            End Set
        End Property

        Public Property ImagePosition As CaptionImagePosition
            Get
                Return _ImagePosition
            End Get
            Set(ByVal value As CaptionImagePosition)
                _ImagePosition = value : Invalidate()
            End Set
        End Property

        Public Property TextColor1 As Color
            Get
                Return _TextColor1
            End Get
            Set(ByVal value As Color)
                _TextColor1 = value : Invalidate()
            End Set
        End Property

        Public Property TextColor2 As Color
            Get
                Return _TextColor2
            End Get
            Set(ByVal value As Color)
                _TextColor2 = value : Invalidate()
            End Set
        End Property

        Public Property TextGradient As Boolean
            Get
                Return _TextGradient
            End Get
            Set(ByVal value As Boolean)
                _TextGradient = value : Invalidate()
            End Set
        End Property

        Public Property TextShadow As Boolean
            Get
                Return _TextShadow
            End Get
            Set(ByVal value As Boolean)
                _TextShadow = value : Invalidate()
            End Set
        End Property

        Protected Overrides Sub PaintContent(ByVal g As Graphics, ByVal path As GraphicsPath, ByVal bounds As Rectangle)
            If _GlassEffect AndAlso bounds.Height > 1 Then
                Dim half As Integer = bounds.Height \ 2
                Dim oldClip As Region = g.Clip
                g.SetClip(path, CombineMode.Intersect)
                If _GlassStyle = iFormGlassStyle.Capsule Then
                    Dim band As New Rectangle(bounds.Left + 2, bounds.Top + 2, Math.Max(0, bounds.Width - 4), Math.Max(0, half - 2))
                    Using capsule As GraphicsPath = iFormPainter.RoundedPath(band, band.Height \ 2, Corner.All), sheen As New SolidBrush(Color.FromArgb(_GlassAlpha, Color.White))
                        g.FillPath(sheen, capsule)
                    End Using
                ElseIf _GlassStyle <> iFormGlassStyle.Darken Then
                    Using sheen As New SolidBrush(Color.FromArgb(_GlassAlpha, Color.White))
                        g.FillRectangle(sheen, bounds.Left, bounds.Top, bounds.Width, half)
                    End Using
                End If
                If _GlassStyle = iFormGlassStyle.Darken OrElse _GlassStyle = iFormGlassStyle.Both Then
                    Using shade As New SolidBrush(Color.FromArgb(_GlassAlpha \ 2, Color.Black))
                        g.FillRectangle(shade, bounds.Left, bounds.Top + half, bounds.Width, bounds.Height - half)
                    End Using
                End If
                g.Clip = oldClip
            End If

            Const Gap As Integer = 6
            Dim textArea As New Rectangle(bounds.Left + Gap, bounds.Top, Math.Max(0, bounds.Width - 2 * Gap), bounds.Height)
            If Image IsNot Nothing Then
                Dim size As Size = ImageSize
                Dim y As Integer = bounds.Top + (bounds.Height - size.Height) \ 2
                Dim x As Integer
                If _ImagePosition = CaptionImagePosition.Right Then
                    x = bounds.Right - Gap - size.Width
                    textArea.Width = Math.Max(0, textArea.Width - size.Width - Gap)
                Else
                    x = bounds.Left + Gap
                    textArea.X += size.Width + Gap
                    textArea.Width = Math.Max(0, textArea.Width - size.Width - Gap)
                End If
                iFormPainter.DrawImage(g, Image, New Rectangle(x, y, size.Width, size.Height), ImageAlpha, Grayscale)
            End If

            If _CaptionText.Length = 0 OrElse textArea.Width = 0 OrElse textArea.Height = 0 Then Exit Sub
            Using format As New StringFormat With {.LineAlignment = StringAlignment.Center, .Trimming = StringTrimming.EllipsisCharacter, .FormatFlags = StringFormatFlags.NoWrap}
                If _TextShadow Then
                    Using shadow As New SolidBrush(Color.FromArgb(128, Color.Black))
                        g.DrawString(_CaptionText, Font, shadow, New RectangleF(textArea.X + 1, textArea.Y + 1, textArea.Width, textArea.Height), format)
                    End Using
                End If
                Dim brush As Brush
                If _TextGradient Then
                    brush = New LinearGradientBrush(textArea, _TextColor1, _TextColor2, LinearGradientMode.Vertical)
                Else
                    brush = New SolidBrush(_TextColor1)
                End If
                Using brush
                    g.DrawString(_CaptionText, Font, brush, textArea, format)
                End Using
            End Using
        End Sub
    End Class

End Namespace
