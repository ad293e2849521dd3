''' <summary>
''' Identifies a form by its serial-number GUID, title and version.
''' </summary>
Public Class FormID

    Public Property SerialNumber As System.Guid
    Public Property Title As String
    Public Property Version As Version

End Class
