''' <summary>
''' Reuses AUPolicy unchanged, declaring no members of its own.
''' </summary>
Public Class SUPolicy
    Inherits AUPolicy

End Class
