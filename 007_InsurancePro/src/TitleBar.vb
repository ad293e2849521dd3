' Paints a title strip with a solid background, a translucent highlight over the top half, an
' optional icon, and one line of text centred vertically. Every property setter calls Invalidate,
' so any change repaints the control through OnPaint. IconLeftAlignment and TextLeftAlignment are
' fractions of the control's width, not pixel offsets.
Imports System.ComponentModel
Imports System.Windows.Forms.Design

<ToolboxItem(True)>
<DesignTimeVisible(True)>
Public Class TitleBar

#Region " Public Properties "
    Private _HighlightColor As Color = Color.AliceBlue
    Public Property HighlightColor As Color
        Get
            Return _HighlightColor
        End Get
        Set(ByVal value As Color)
            _HighlightColor = value
            Invalidate()
        End Set
    End Property

    Private _BackColor As Color = Color.MidnightBlue
    Public Overrides Property BackColor As Color
        Get
            Return _BackColor
        End Get
        Set(ByVal value As Color)
            _BackColor = value
            Invalidate()
        End Set
    End Property

    Private _HighlightColorTransparency As Integer = 40
    Public Property HighlightColorTransparency As Integer
        Get
            Return _HighlightColorTransparency
        End Get
        Set(ByVal value As Integer)
            _HighlightColorTransparency = value
            Invalidate()
        End Set
    End Property

    Private _Icon As Image = Nothing
    Public Property Icon As Image
        Get
            Return _Icon
        End Get
        Set(ByVal value As Image)
            _Icon = value
            Invalidate()
        End Set
    End Property

    Private _IconTransparencyColor As Color = Color.MidnightBlue
    Public Property IconTransparencyColor As Color
        Get
            Return _IconTransparencyColor
        End Get
        Set(ByVal value As Color)
            _IconTransparencyColor = value
            Invalidate()
        End Set
    End Property

    Private _IconLeftAlignment As Double = 0.5
    Public Property IconLeftAlignment As Double
        Get
            Return _IconLeftAlignment
        End Get
        Set(ByVal value As Double)
            _IconLeftAlignment = value
            Invalidate()
        End Set
    End Property

    Private _Text As String = "Title Bar"
    ''' <summary>
    ''' These attributes make the overridden Text appear in the designer's property grid, get
    ''' written out by the designer and support data binding.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Always)> _
    <Browsable(True)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)> _
    <Bindable(True)> _
    Public Overrides Property Text As String
        Get
            Return _Text
        End Get
        Set(ByVal value As String)
            _Text = value
            Invalidate()
        End Set
    End Property

    Private _TextLeftAlignment As Double = 0.5
    Public Property TextLeftAlignment As Double
        Get
            Return _TextLeftAlignment
        End Get
        Set(ByVal value As Double)
            _TextLeftAlignment = value
            Invalidate()
        End Set
    End Property
#End Region

    Sub New()
        InitializeComponent()
        ' Set after InitializeComponent, so this font replaces any font the designer code assigns.
        Font = New Font("Arial", 14.25!, FontStyle.Bold)
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)
        Dim BackgroundRect As New Rectangle(0, 0, Width, Height)
        Dim HighlightRect As New Rectangle(0, 0, Width, CInt(Height * 0.5))
        ' Both points start at a fraction of the width and 10% of the height; the text Y is
        ' replaced later, once the text has been measured.
        Dim IconLoc As New Point(CInt(Width * IconLeftAlignment), CInt(Height * 0.1))
        Dim TextLoc As New Point(CInt(Width * TextLeftAlignment), CInt(Height * 0.1))
        With e.Graphics
            Using BackgroundBrush As New SolidBrush(Me.BackColor)
                .FillRectangle(BackgroundBrush, BackgroundRect)
            End Using
            ' The highlight is skipped for Color.Empty or for an alpha outside 0 to 255, the range
            ' Color.FromArgb accepts.
            If Not HighlightColor = Nothing AndAlso _
               HighlightColorTransparency >= 0 AndAlso HighlightColorTransparency <= 255 Then
                Using HighlightBrush As New SolidBrush(Color.FromArgb(HighlightColorTransparency, HighlightColor))
                    .FillRectangle(HighlightBrush, HighlightRect)
                End Using
            End If
            If Not Icon Is Nothing Then
                ' The icon is drawn at its own size. With an icon present, TextLeftAlignment
                ' becomes a gap after the icon: a width of 400, both alignments at 0.02 and an
                ' icon 32 wide put the text at 8 + 32 + 8 = 48.
                Dim IconRect As New Rectangle(IconLoc.X, IconLoc.Y, Icon.Width, Icon.Height)
                .DrawImage(Icon, IconRect)
                TextLoc.X = CInt(Width * IconLeftAlignment + Icon.Width + Width * TextLeftAlignment)
            Else
                IconLoc.X = CInt(0)
                IconLoc.Y = CInt(0)
                TextLoc.X = CInt(Width * TextLeftAlignment)
            End If
            If Not String.IsNullOrEmpty(Text) Then
                Using TextBrush As New SolidBrush(ForeColor)
                    ' Centres the text vertically: a height of 40 and a measured text height of 22
                    ' give Y = 20 - 11 = 9. The 5000 is the layout width, wide enough that
                    ' ordinary titles are measured as one line.
                    Dim sz As SizeF = .MeasureString(Text, Font, 5000)
                    TextLoc.Y = CInt(Height / 2 - sz.Height / 2)
                    .DrawString(Text, Font, TextBrush, TextLoc.X, TextLoc.Y)
                End Using
            End If
        End With
    End Sub
End Class
