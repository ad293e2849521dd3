Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace Global.iFormControls

    ''' <summary>
    ''' What iFormPanel and iFormCaption share: a background of Colors (solid, or a gradient
    ''' through them), rounded Corners of CornerRadius when Rounded, a Border, and an Image drawn
    ''' with ImageAlpha percent opacity (gray when Grayscale), inside ContentPadding.
    ''' </summary>
    <ToolboxItem(False)>
    Public MustInherit Class iFormSurface
        Inherits Panel

        Private ReadOnly _Colors As New List(Of iFormAlphaColor)
        Private _Border As Boolean
        Private _BorderColor As Color = Color.Black
        Private _ContentPadding As Padding = Padding.Empty
        Private _CornerRadius As Integer = 10
        Private _Corners As Corner = Corner.All
        Private _Gradient As Boolean = True
        Private _GradientMode As LinearGradientMode = LinearGradientMode.Vertical
        Private _GradientOffset As Single = 1.0F
        Private _GradientSize As Size = Size.Empty
        Private _GradientWrapMode As WrapMode = WrapMode.Tile
        Private _Grayscale As Boolean
        Private _Image As Image
        Private _ImageAlpha As Integer = 100
        Private _ImageSize As New Size(32, 32)
        Private _Rounded As Boolean = True

        Protected Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Colors As List(Of iFormAlphaColor)
            Get
                Return _Colors
            End Get
        End Property

        Public Property Border As Boolean
            Get
                Return _Border
            End Get
            Set(ByVal value As Boolean)
                _Border = value : Invalidate()
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                Return _BorderColor
            End Get
            Set(ByVal value As Color)
                _BorderColor = value : Invalidate()
            End Set
        End Property

        Public Property ContentPadding As Padding
            Get
                Return _ContentPadding
            End Get
            Set(ByVal value As Padding)
                _ContentPadding = value : Invalidate()
            End Set
        End Property

        Public Property CornerRadius As Integer
            Get
                Return _CornerRadius
            End Get
            Set(ByVal value As Integer)
                _CornerRadius = Math.Max(0, value) : Invalidate()
            End Set
        End Property

        Public Property Corners As Corner
            Get
                Return _Corners
            End Get
            Set(ByVal value As Corner)
                _Corners = value : Invalidate()
            End Set
        End Property

        Public Property Gradient As Boolean
            Get
                Return _Gradient
            End Get
            Set(ByVal value As Boolean)
                _Gradient = value : Invalidate()
            End Set
        End Property

        Public Property GradientMode As LinearGradientMode
            Get
                Return _GradientMode
            End Get
            Set(ByVal value As LinearGradientMode)
                _GradientMode = value : Invalidate()
            End Set
        End Property

        Public Property GradientOffset As Single
            Get
                Return _GradientOffset
            End Get
            Set(ByVal value As Single)
                _GradientOffset = value : Invalidate()
            End Set
        End Property

        Public Property GradientSize As Size
            Get
                Return _GradientSize
            End Get
            Set(ByVal value As Size)
                _GradientSize = value : Invalidate()
            End Set
        End Property

        Public Property GradientWrapMode As WrapMode
            Get
                Return _GradientWrapMode
            End Get
            Set(ByVal value As WrapMode)
                _GradientWrapMode = value : Invalidate()
            End Set
        End Property

        Public Property Grayscale As Boolean
            Get
                Return _Grayscale
            End Get
            Set(ByVal value As Boolean)
                _Grayscale = value : Invalidate()
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _Image
            End Get
            Set(ByVal value As Image)
                _Image = value : Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' The image's opacity in percent.
        ''' </summary>
        Public Property ImageAlpha As Integer
            Get
                Return _ImageAlpha
            End Get
            Set(ByVal value As Integer)
                _ImageAlpha = Math.Max(0, Math.Min(100, value)) : Invalidate()
            End Set
        End Property

        Public Property ImageSize As Size
            Get
                Return _ImageSize
            End Get
            Set(ByVal value As Size)
                _ImageSize = value : Invalidate()
            End Set
        End Property

        Public Property Rounded As Boolean
            Get
                Return _Rounded
            End Get
            Set(ByVal value As Boolean)
                _Rounded = value : Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' The area inside ContentPadding.
        ''' </summary>
        Protected ReadOnly Property ContentBounds As Rectangle
            Get
                Dim r As Rectangle = ClientRectangle
                Return New Rectangle(r.Left + _ContentPadding.Left, r.Top + _ContentPadding.Top,
                                     Math.Max(0, r.Width - _ContentPadding.Horizontal), Math.Max(0, r.Height - _ContentPadding.Vertical))
            End Get
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim bounds As Rectangle = ContentBounds
            Dim outline As New Rectangle(bounds.X, bounds.Y, Math.Max(0, bounds.Width - 1), Math.Max(0, bounds.Height - 1))
            Using path As GraphicsPath = iFormPainter.RoundedPath(outline, If(_Rounded, _CornerRadius, 0), If(_Rounded, _Corners, Corner.None))
                iFormPainter.FillBackground(g, path, bounds, _Colors, BackColor, _Gradient, _GradientMode, _GradientOffset, _GradientSize, _GradientWrapMode)
                PaintContent(g, path, bounds)
                If _Border Then iFormPainter.DrawBorder(g, path, _BorderColor)
            End Using
            MyBase.OnPaint(e)
        End Sub

        ''' <summary>
        ''' Draws what lies on the background: the image, and a caption's text.
        ''' </summary>
        Protected MustOverride Sub PaintContent(ByVal g As Graphics, ByVal path As GraphicsPath, ByVal bounds As Rectangle)
    End Class

    ''' <summary>
    ''' A panel with a rounded, gradient background and an image at ImagePosition, ImagePadding
    ''' in from the edge.
    ''' </summary>
    Public Class iFormPanel
        Inherits iFormSurface

        Private _ImagePadding As Padding = Padding.Empty
        Private _ImagePosition As ImagePosition = ImagePosition.Left

        Public Property ImagePadding As Padding
            Get
                Return _ImagePadding
            End Get
            Set(ByVal value As Padding)
                _ImagePadding = value : Invalidate()
            End Set
        End Property

        Public Property ImagePosition As ImagePosition
            Get
                Return _ImagePosition
            End Get
            Set(ByVal value As ImagePosition)
                _ImagePosition = value : Invalidate()
            End Set
        End Property

        Protected Overrides Sub PaintContent(ByVal g As Graphics, ByVal path As GraphicsPath, ByVal bounds As Rectangle)
            If Image Is Nothing Then Exit Sub
            Dim area As New Rectangle(bounds.Left + _ImagePadding.Left, bounds.Top + _ImagePadding.Top,
                                      bounds.Width - _ImagePadding.Horizontal, bounds.Height - _ImagePadding.Vertical)
            Dim size As Size = ImageSize
            Dim x As Integer = area.Left + (area.Width - size.Width) \ 2
            Dim y As Integer = area.Top + (area.Height - size.Height) \ 2
            Select Case _ImagePosition
                Case ImagePosition.Left : x = area.Left
                Case ImagePosition.Right : x = area.Right - size.Width
                Case ImagePosition.Top : y = area.Top
                Case ImagePosition.Bottom : y = area.Bottom - size.Height
            End Select
            iFormPainter.DrawImage(g, Image, New Rectangle(x, y, size.Width, size.Height), ImageAlpha, Grayscale)
        End Sub
    End Class

End Namespace
