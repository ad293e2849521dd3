''' <summary>
''' Holds one read-write MGAClient value as an auto-implemented property.
''' </summary>
Public Class ObnevexBindingRequest

  Property Client As MGAClient

End Class
