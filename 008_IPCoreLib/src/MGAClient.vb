''' <summary>
''' The client of an MGA binding request (ObnevexBindingRequest.Client). No code reads its contents.
''' </summary>
Public Class MGAClient
End Class
