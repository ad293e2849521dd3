' Holds settings shared across a form's pages: its identity, a date and the default font.
Imports System.Drawing

Public Class GlobalPageSettings

    ''' <summary>
    ''' The constructor starts with an empty FormID and a 10-point regular Times New Roman font, so
    ''' both are set before anything is assigned. VfdDate stays at the default Date value.
    ''' </summary>
    Public Sub New()
        _FormdID = New FormID()
        _FontInfo = New System.Drawing.Font("Times New Roman", 10, FontStyle.Regular, GraphicsUnit.Point)
    End Sub

    Private _FormdID As FormID
    Public Property FormID As FormID
        Get
            Return _FormdID
        End Get
        Set(value As FormID)
            _FormdID = value
        End Set
    End Property


    Private _VfdDate As Date
    Public Property VfdDate As Date
        Get
            Return _VfdDate
        End Get
        Set(value As Date)
            _VfdDate = value
        End Set
    End Property


    Private _FontInfo As Drawing.Font
    Public Property FontInfo As Drawing.Font
        Get
            Return _FontInfo
        End Get
        Set(value As Drawing.Font)
            _FontInfo = value
        End Set
    End Property

End Class
