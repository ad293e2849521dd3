Public Class IPCriteria
    Public Property Key() As String
    Public Property Value() As String
End Class
