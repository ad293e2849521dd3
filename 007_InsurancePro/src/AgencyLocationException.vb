''' <summary>
''' Exception type carrying only a message, marked serializable.
''' </summary>
<System.Serializable()> Public Class AgencyLocationException
    Inherits System.Exception
    Public Sub New(ByVal Message As String)
        MyBase.New(Message)
    End Sub
End Class
