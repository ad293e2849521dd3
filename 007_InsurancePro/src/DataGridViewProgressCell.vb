' Draws an integer percentage in a DataGridView cell as a filled bar with the percent text. The
' cell derives from the image cell but gives the base class a blank 1x1 image, then paints the bar
' and text itself in Paint, after the base painting. The style fields control colours, the
' highlight and where the text goes. Their properties feed Paint, and Clone copies them so that
' cloned cells keep the same look.
Imports System.Windows.Forms

Public Class DataGridViewProgressCell
    Inherits DataGridViewImageCell

    Enum ProgressBarStyle
        Solid
        Glass
    End Enum
    Enum ProgressTextStyle
        Left
        StickToEnd
    End Enum

    ''' <summary>
    ''' Defaults used until the matching properties are set; the colour setters restore these same
    ''' defaults when they are given Color.Empty.
    ''' </summary>
    Private _BarStyle As ProgressBarStyle = ProgressBarStyle.Glass
    Private _BarHighlightColor As System.Drawing.Color = Color.AliceBlue
    Private _BarHighlightAlpha As Integer = 45
    Private _BarColor As System.Drawing.Color = Color.MidnightBlue
    Private _TextStyle As ProgressTextStyle = ProgressTextStyle.Left
    Private _TextColor As System.Drawing.Color = Color.White
    Private _TextColorAlternate As System.Drawing.Color = Color.MidnightBlue

    Public Sub New()
        Me.ValueType = System.Type.GetType("Integer")
    End Sub

    ''' <summary>
    ''' Each cell keeps one bitmap in this Static local and returns it on every call, so the base
    ''' image cell always has a tiny image to draw and never has to turn the integer value into an
    ''' image.
    ''' </summary>
    Protected Overrides Function GetFormattedValue(value As Object, rowIndex As Integer, ByRef cellStyle As DataGridViewCellStyle, valueTypeConverter As System.ComponentModel.TypeConverter, formattedValueTypeConverter As System.ComponentModel.TypeConverter, context As DataGridViewDataErrorContexts) As Object
        Static image As New Bitmap(1, 1, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
        Return image
    End Function

    ''' <summary>
    ''' value is read as a whole percent, and percentValue scales the bar width. For a cell 200 wide
    ''' and 20 high at 50%, the box sits at X+2, Y+2 and measures CInt(0.5*200 - 4) = 96 by 16, and
    ''' the text Y is the cell Y plus 16*0.25 = 4.
    ''' </summary>
    Protected Overrides Sub Paint(g As Graphics, clipBounds As Rectangle, cellBounds As Rectangle, rowIndex As Integer, cellState As DataGridViewElementStates, value As Object, formattedValue As Object, errorText As String, cellStyle As DataGridViewCellStyle, advancedBorderStyle As DataGridViewAdvancedBorderStyle, paintParts As DataGridViewPaintParts)
        Dim percent As Integer = CInt(value)
        Dim percentValue As Single = CSng(percent / 100.0)
        Dim barCoverage As New SolidBrush(_BarColor)
        Dim textBrush As Brush = Nothing
        MyBase.Paint(g, clipBounds, cellBounds, rowIndex, cellState, value, formattedValue, errorText, _
         cellStyle, advancedBorderStyle, paintParts)
        Dim text As String = percent.ToString & "%"
        Dim boxArea As New Rectangle(cellBounds.X + 2, cellBounds.Y + 2, CInt(percentValue * cellBounds.Width - 4), cellBounds.Height - 4)
        Dim textPoint As Point = Nothing

        ' Below 15% the bar is too short to hold the text, so the text sits just past the bar's
        ' right end in the alternate colour. From 15% up the text goes inside the bar in
        ' TextColor. Left style places it at the cell's left edge. StickToEnd pulls it back from
        ' the bar's end by 25 pixels, or by 30 at 100% and above, where the text has one more
        ' digit.
        Select Case _TextStyle
            Case ProgressTextStyle.Left
                Select Case percent
                    Case 0 To 14
                        textPoint = New Point(boxArea.X + boxArea.Width, CInt(cellBounds.Y + (boxArea.Height * 0.25)))
                        textBrush = New SolidBrush(_TextColorAlternate)
                    Case Is >= 15
                        textPoint = New Point(cellBounds.X + 2, CInt(cellBounds.Y + (boxArea.Height * 0.25)))
                        textBrush = New SolidBrush(_TextColor)
                End Select
            Case ProgressTextStyle.StickToEnd
                Select Case percent
                    Case 0 To 14
                        textPoint = New Point(boxArea.X + boxArea.Width,
                                               CInt(cellBounds.Y + (boxArea.Height * 0.25)))
                        textBrush = New SolidBrush(_TextColorAlternate)
                    Case 15 To 99
                        textPoint = New Point(boxArea.X + boxArea.Width - 25,
                                               CInt(cellBounds.Y + (boxArea.Height * 0.25)))
                        textBrush = New SolidBrush(_TextColor)
                    Case Is >= 100
                        textPoint = New Point(boxArea.X + boxArea.Width - 30,
                                               CInt(cellBounds.Y + (boxArea.Height * 0.25)))
                        textBrush = New SolidBrush(_TextColor)
                End Select
        End Select

        ' At 0% no bar is drawn, only the text. Glass style lays a translucent highlight over the
        ' top half of the bar, and Solid leaves the plain fill.
        If percent > 0 Then
            g.FillRectangle(barCoverage, boxArea)
            Select Case _BarStyle
                Case ProgressBarStyle.Glass
                    Dim glassArea As New Rectangle(boxArea.Location, New Size(boxArea.Width, CInt(boxArea.Height * 0.5)))
                    g.FillRectangle(New SolidBrush(Color.FromArgb(_BarHighlightAlpha, _BarHighlightColor)), glassArea)
                Case ProgressBarStyle.Solid
                    'Do nothing
            End Select
        End If
        g.DrawString(text, cellStyle.Font, textBrush, textPoint)
    End Sub

    Public Property BarStyle As ProgressBarStyle
        Get
            Return _BarStyle
        End Get
        Set
            _BarStyle = value
        End Set
    End Property
    Public Property BarHighlightColor As Color
        Get
            Return _BarHighlightColor
        End Get
        Set
            _BarHighlightColor = value
            If _BarHighlightColor = Nothing Then _BarHighlightColor = Color.AliceBlue
        End Set
    End Property
    ''' <summary>
    ''' Paint uses this as the alpha in Color.FromArgb, so it must stay within 0 to 255.
    ''' </summary>
    Public Property BarHighlightAlpha As Integer
        Get
            Return _BarHighlightAlpha
        End Get
        Set
            _BarHighlightAlpha = value
        End Set
    End Property
    Public Property BarColor As Color
        Get
            Return _BarColor
        End Get
        Set
            _BarColor = value
            If _BarColor = Nothing Then _BarColor = Color.MidnightBlue
        End Set
    End Property
    Public Property TextStyle As ProgressTextStyle
        Get
            Return _TextStyle
        End Get
        Set
            _TextStyle = value
        End Set
    End Property
    Public Property TextColor As Color
        Get
            Return _TextColor
        End Get
        Set
            _TextColor = value
            If _TextColor = Nothing Then _TextColor = Color.White
        End Set
    End Property
    Public Property TextColorAlternate As Color
        Get
            Return _TextColorAlternate
        End Get
        Set
            _TextColorAlternate = value
            If _TextColorAlternate = Nothing Then _TextColorAlternate = Color.MidnightBlue
        End Set
    End Property

    ''' <summary>
    ''' The base Clone copies only base-cell state, so each style value is copied here. Without
    ''' this, cells cloned from a column's template would fall back to the defaults.
    ''' </summary>
    Public Overrides Function Clone() As Object
        Dim Dest As DataGridViewProgressCell
        Dest = CType(MyBase.Clone(), DataGridViewProgressCell)
        With Dest
            .BarStyle = _BarStyle
            .BarColor = _BarColor
            .BarHighlightColor = _BarHighlightColor
            .BarHighlightAlpha = _BarHighlightAlpha
            .TextStyle = _TextStyle
            .TextColor = _TextColor
            .TextColorAlternate = _TextColorAlternate
        End With
        Return Dest
    End Function
End Class
