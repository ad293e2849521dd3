''' <summary>
''' Holds a postal address as plain strings; every part except Addressee starts empty rather than
''' Nothing.
''' </summary>
Public Class Address

    Property Addressee As String
    Property Line1 As String = String.Empty
    Property Line2 As String = String.Empty
    Property City As String = String.Empty
    Property State As String = String.Empty
    Property Zip As String = String.Empty
    Property County As String = String.Empty

End Class
