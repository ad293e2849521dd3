''' <summary>
''' Adds no members to AUPolicy and differs from it only by type.
''' </summary>
Public Class MotorcyclePolicy
    Inherits AUPolicy


End Class
