' Defines a plain WinForms control that paints a rectangle outline in a chosen colour, along with
' a free-form name string.
Imports System.Drawing
Imports System.Windows.Forms
Public Class Line
    Inherits System.Windows.Forms.Control


#Region "#INSTANCE VARIABLE DECLARATIONS"

#Region "#PRIVATE VARIABLES"
#End Region
#End Region


#Region "#PUBLIC CONSTRUCTOR"

#End Region

#Region "#TERMINOLOGY PROPERTIES"

#End Region

#Region "#PROTECTED Methods : Act on Behalf of Event Raiser AND/OR Perform Default Operations Related to Particular Events Based on Type of UIElement"


#Region "#PROTECTED Methods : NON-Resizing-Related"

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Each paint draws a one-pixel outline with a new Pen in the current colour. The outline is
    ''' placed at the control's Location offset and sized to its Size.
    ''' </summary>
    Protected Overloads Overrides Sub OnPaint(ByVal e As PaintEventArgs)

        Dim pen As Pen = New Pen(Me._color)
        e.Graphics.DrawRectangle(pen, Me.Location.X, Me.Location.Y, Me.Size.Width, Me.Size.Height)
    End Sub


#End Region


#End Region

    ''' <summary>
    ''' The colour stays black until Color is set.
    ''' </summary>
    Private _color As Color = color.black

    Public Property Color As Color
        Get
            Return _color
        End Get
        Set(value As Color)
            _color = value
        End Set
    End Property
    Public Property lName As String
End Class
