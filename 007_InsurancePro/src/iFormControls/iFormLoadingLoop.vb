Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace Global.iFormControls

    ''' <summary>
    ''' A "busy" spinner: LoopDensity spokes (dots in the Metro style) in a ring between
    ''' InnerCircleRadius and OuterCircleRadius, the lit one moving one step every RotationSpeed
    ''' milliseconds while isRunning, the ones behind it fading out.
    ''' </summary>
    Public Class iFormLoadingLoop
        Inherits Control

        Public Enum StylePresets
            Custom = 0
            Metro = 1
        End Enum

        Private WithEvents _Timer As New System.Windows.Forms.Timer
        Private _Color As Color = Color.DarkGray
        Private _InnerCircleRadius As Integer = 8
        Private _OuterCircleRadius As Integer = 10
        Private _LoopDensity As Integer = 12
        Private _LoopLineThickness As Integer = 2
        Private _Position As Integer
        Private _Style As StylePresets = StylePresets.Custom

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
            _Timer.Interval = 100
        End Sub

        Public Sub New(ByVal container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property Color As Color
            Get
                Return _Color
            End Get
            Set(ByVal value As Color)
                _Color = value : Invalidate()
            End Set
        End Property

        Public Property InnerCircleRadius As Integer
            Get
                Return _InnerCircleRadius
            End Get
            Set(ByVal value As Integer)
                _InnerCircleRadius = Math.Max(0, value) : Invalidate()
            End Set
        End Property

        Public Property OuterCircleRadius As Integer
            Get
                Return _OuterCircleRadius
            End Get
            Set(ByVal value As Integer)
                _OuterCircleRadius = Math.Max(0, value) : Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' The number of spokes in the ring.
        ''' </summary>
        Public Property LoopDensity As Integer
            Get
                Return _LoopDensity
            End Get
            Set(ByVal value As Integer)
                _LoopDensity = Math.Max(1, value) : Invalidate()
            End Set
        End Property

        Public Property LoopLineThickness As Integer
            Get
                Return _LoopLineThickness
            End Get
            Set(ByVal value As Integer)
                _LoopLineThickness = Math.Max(1, value) : Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' Milliseconds between two steps of the spinner.
        ''' </summary>
        Public Property RotationSpeed As Integer
            Get
                Return _Timer.Interval
            End Get
            Set(ByVal value As Integer)
                _Timer.Interval = Math.Max(1, value)
            End Set
        End Property

        Public Property isRunning As Boolean
            Get
                Return _Timer.Enabled
            End Get
            Set(ByVal value As Boolean)
                _Timer.Enabled = value
                Invalidate()
            End Set
        End Property

        Public Property Style As StylePresets
            Get
                Return _Style
            End Get
            Set(ByVal value As StylePresets)
                _Style = value : Invalidate()
            End Set
        End Property

        Private Sub _Timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles _Timer.Tick
            _Position = (_Position + 1) Mod _LoopDensity
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim cx As Single = Width / 2.0F
            Dim cy As Single = Height / 2.0F
            For i As Integer = 0 To _LoopDensity - 1
                ' The lit spoke is full color; each one behind it is fainter.
                Dim age As Integer = (_Position - i + _LoopDensity) Mod _LoopDensity
                Dim alpha As Integer = If(isRunning, 255 - age * 200 \ _LoopDensity, 128)
                Dim angle As Double = 2 * Math.PI * i / _LoopDensity
                Dim cos As Single = CSng(Math.Cos(angle)), sin As Single = CSng(Math.Sin(angle))
                Using brush As New SolidBrush(Color.FromArgb(alpha, _Color)), pen As New Pen(Color.FromArgb(alpha, _Color), _LoopLineThickness)
                    If _Style = StylePresets.Metro Then
                        Dim r As Single = (_InnerCircleRadius + _OuterCircleRadius) / 2.0F
                        Dim d As Single = _LoopLineThickness
                        g.FillEllipse(brush, cx + r * cos - d / 2, cy + r * sin - d / 2, d, d)
                    Else
                        pen.StartCap = LineCap.Round
                        pen.EndCap = LineCap.Round
                        g.DrawLine(pen, cx + _InnerCircleRadius * cos, cy + _InnerCircleRadius * sin, cx + _OuterCircleRadius * cos, cy + _OuterCircleRadius * sin)
                    End If
                End Using
            Next
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then _Timer.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
